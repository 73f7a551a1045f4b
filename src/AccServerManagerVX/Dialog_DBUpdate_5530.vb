Namespace AccServerManagerVX
''' <summary>
''' Update of a 5500 database to 5.5.3.0: the dialog and steps of Dialog_DBUpdate_5400 with the table routines
''' of this version (Module_DBUpdate).
''' </summary>
Public Class Dialog_DBUpdate_5530
    Inherits Dialog_DBUpdate_5400

    Public Sub New()
        VonVersion = 5500
        NeueVersion = "5.5.3.0"
    End Sub

    Protected Overrides Sub UpdateSteps(stepOK() As Boolean)
        System.Threading.Thread.Sleep(1000)
        BackgroundWorker1.ReportProgress(70)

        'Tabelle DataCars Einträge einfügen
        If Not InsertEntries_TB_DataCars_5530() Then stepOK(3) = False
        'Delay 1.0s
        System.Threading.Thread.Sleep(1000)

        BackgroundWorker1.ReportProgress(85)
        'Tabelle Version updaten
        If Not UpdateEntries_TB_Version_5530() Then stepOK(4) = False
        'Delay 1.0s
        System.Threading.Thread.Sleep(1000)
    End Sub

End Class
End Namespace
