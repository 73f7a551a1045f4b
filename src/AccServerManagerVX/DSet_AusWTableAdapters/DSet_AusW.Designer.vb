Namespace AccServerManagerVX.DSet_AusWTableAdapters
    Public Class QErgebnisTA
        Inherits OleDbTableAdapter(Of DSet_AusW.TB_QErgebnisDataTable)
        Public Sub New()
            MyBase.New(TableSql("QErgebnis"))
        End Sub
    End Class
    ''' <summary>
    ''' The drivers found in QErgebnis, each once.
    ''' </summary>
    Public Class EindFahrerTA
        Inherits OleDbTableAdapter(Of DSet_AusW.ABF_EindFahrerDataTable)
        Public Sub New()
            MyBase.New("SELECT DISTINCT SteamID, Name, Vorname FROM QErgebnis",
                       "INSERT INTO QErgebnis (SteamID, Name, Vorname) VALUES (?, ?, ?)")
        End Sub
    End Class
    Public Class ABF_FMittelTA
        Inherits OleDbTableAdapter(Of DSet_AusW.ABF_FMittelDataTable)
        Public Sub New()
            MyBase.New(TableSql("QErgebnis"))
        End Sub
    End Class
    Public Class TB_QMittelwertTA
        Inherits OleDbTableAdapter(Of DSet_AusW.TB_QMittelwertDataTable)
        Public Sub New()
            MyBase.New(TableSql("QMittelwert"))
        End Sub
    End Class
    Public Class TB_QGesamtMittelTA
        Inherits OleDbTableAdapter(Of DSet_AusW.TB_QGesamtMittelDataTable)
        Public Sub New()
            MyBase.New(TableSql("QGesamtMittel"))
        End Sub
    End Class
    Public Class TB_Cup_1TA
        Inherits OleDbTableAdapter(Of DSet_AusW.TB_Cup_1DataTable)
        Public Sub New()
            MyBase.New(TableSql("Cup_1"))
        End Sub
    End Class
    Public Class TB_Cup_2TA
        Inherits OleDbTableAdapter(Of DSet_AusW.TB_Cup_2DataTable)
        Public Sub New()
            MyBase.New(TableSql("Cup_2"))
        End Sub
    End Class
    Public Class TB_Cup_3TA
        Inherits OleDbTableAdapter(Of DSet_AusW.TB_Cup_3DataTable)
        Public Sub New()
            MyBase.New(TableSql("Cup_3"))
        End Sub
    End Class
    Public Class TB_Cup_4TA
        Inherits OleDbTableAdapter(Of DSet_AusW.TB_Cup_4DataTable)
        Public Sub New()
            MyBase.New(TableSql("Cup_4"))
        End Sub
    End Class
    Public Class TB_Cup_5TA
        Inherits OleDbTableAdapter(Of DSet_AusW.TB_Cup_5DataTable)
        Public Sub New()
            MyBase.New(TableSql("Cup_5"))
        End Sub
    End Class
    Public Class TB_Cup_6TA
        Inherits OleDbTableAdapter(Of DSet_AusW.TB_Cup_6DataTable)
        Public Sub New()
            MyBase.New(TableSql("Cup_6"))
        End Sub
    End Class

    ''' <summary>
    ''' Writes the rows added to DSet_AusW through each adapter that is set.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property QErgebnisTA As QErgebnisTA
        Public Property ABF_FMittelTA As ABF_FMittelTA
        Public Property TB_QMittelwertTA As TB_QMittelwertTA
        Public Property TB_QGesamtMittelTA As TB_QGesamtMittelTA
        Public Property TB_Cup_1TA As TB_Cup_1TA
        Public Property TB_Cup_2TA As TB_Cup_2TA
        Public Property TB_Cup_3TA As TB_Cup_3TA
        Public Property TB_Cup_4TA As TB_Cup_4TA
        Public Property TB_Cup_5TA As TB_Cup_5TA
        Public Property TB_Cup_6TA As TB_Cup_6TA

        Public Function UpdateAll(dataSet As DSet_AusW) As Integer
            Return UpdateEach(dataSet, QErgebnisTA, TB_QMittelwertTA, TB_QGesamtMittelTA, TB_Cup_1TA,
                              TB_Cup_2TA, TB_Cup_3TA, TB_Cup_4TA, TB_Cup_5TA, TB_Cup_6TA)
        End Function
    End Class
End Namespace
