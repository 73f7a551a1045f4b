Namespace AccServerManagerVX.DSet_AusWTableAdapters
    Public Class QErgebnisTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("QErgebnis", "TB_QErgebnis")
        End Sub
    End Class
    ''' <summary>
    ''' The drivers found in QErgebnis, each once.
    ''' </summary>
    Public Class EindFahrerTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("QErgebnis", "ABF_EindFahrer")
        End Sub
        Protected Overrides Function SelectSql(dataTable As DataTable) As String
            Return "SELECT DISTINCT SteamID, Name, Vorname FROM QErgebnis"
        End Function
    End Class
    Public Class ABF_FMittelTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("QErgebnis", "ABF_FMittel")
        End Sub
    End Class
    Public Class TB_QMittelwertTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("QMittelwert", "TB_QMittelwert")
        End Sub
    End Class
    Public Class TB_QGesamtMittelTA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("QGesamtMittel", "TB_QGesamtMittel")
        End Sub
    End Class
    Public Class TB_Cup_1TA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("Cup_1", "TB_Cup_1")
        End Sub
    End Class
    Public Class TB_Cup_2TA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("Cup_2", "TB_Cup_2")
        End Sub
    End Class
    Public Class TB_Cup_3TA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("Cup_3", "TB_Cup_3")
        End Sub
    End Class
    Public Class TB_Cup_4TA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("Cup_4", "TB_Cup_4")
        End Sub
    End Class
    Public Class TB_Cup_5TA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("Cup_5", "TB_Cup_5")
        End Sub
    End Class
    Public Class TB_Cup_6TA
        Inherits DBTableTA
        Public Sub New()
            MyBase.New("Cup_6", "TB_Cup_6")
        End Sub
    End Class

    ''' <summary>
    ''' Writes the rows added to DSet_AusW through each adapter that is set.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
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
            Dim Anzahl As Integer = 0
            For Each TA As DBTableTA In {QErgebnisTA, TB_QMittelwertTA, TB_QGesamtMittelTA, TB_Cup_1TA,
                                         TB_Cup_2TA, TB_Cup_3TA, TB_Cup_4TA, TB_Cup_5TA, TB_Cup_6TA}
                If TA IsNot Nothing Then Anzahl += TA.Update(dataSet)
            Next
            Return Anzahl
        End Function
    End Class
End Namespace
