Namespace AccServerManagerVX.DSet_LeaderBTableAdapters
    Public Class ACCLBoardTA
        Inherits OleDbTableAdapter(Of DSet_LeaderB.ACCLBoardDataTable)
        Public Sub New()
            MyBase.New(TableSql("ACCLBoard"))
        End Sub
    End Class
    Public Class ACCLBoardLinesTA
        Inherits OleDbTableAdapter(Of DSet_LeaderB.ACCLBoardLinesDataTable)
        Public Sub New()
            MyBase.New(TableSql("ACCLBoardLines"))
        End Sub
    End Class
    Public Class ACCLBDriverTA
        Inherits OleDbTableAdapter(Of DSet_LeaderB.ACCLBDriverDataTable)
        Public Sub New()
            MyBase.New(TableSql("ACCLBDriver"))
        End Sub
    End Class
    Public Class ACCLBLastSplitsTA
        Inherits OleDbTableAdapter(Of DSet_LeaderB.ACCLBLastSplitsDataTable)
        Public Sub New()
            MyBase.New(TableSql("ACCLBLastSplits"))
        End Sub
    End Class
    Public Class ACCLBBestSplitTA
        Inherits OleDbTableAdapter(Of DSet_LeaderB.ACCLBBestSplitDataTable)
        Public Sub New()
            MyBase.New(TableSql("ACCLBBestSplit"))
        End Sub
    End Class
    Public Class ACCLBLapsTA
        Inherits OleDbTableAdapter(Of DSet_LeaderB.ACCLBLapsDataTable)
        Public Sub New()
            MyBase.New(TableSql("ACCLBLaps"))
        End Sub
    End Class
    Public Class ACCLBLapSplitTA
        Inherits OleDbTableAdapter(Of DSet_LeaderB.ACCLBLapSplitDataTable)
        Public Sub New()
            MyBase.New(TableSql("ACCLBLapSplit"))
        End Sub
    End Class
    Public Class ACCLBPenaltiesTA
        Inherits OleDbTableAdapter(Of DSet_LeaderB.ACCLBPenaltiesDataTable)
        Public Sub New()
            MyBase.New(TableSql("ACCLBPenalties"))
        End Sub
    End Class
    Public Class ACCLBPostPenaltiesTA
        Inherits OleDbTableAdapter(Of DSet_LeaderB.ACCLBPostPenaltiesDataTable)
        Public Sub New()
            MyBase.New(TableSql("ACCLBPostPenalties"))
        End Sub
    End Class
    Public Class ACCLBDriverTotalTimeTA
        Inherits OleDbTableAdapter(Of DSet_LeaderB.ACCLBDriverTotalTimeDataTable)
        Public Sub New()
            MyBase.New(TableSql("ACCLBDriverTotalTime"))
        End Sub
    End Class
End Namespace
