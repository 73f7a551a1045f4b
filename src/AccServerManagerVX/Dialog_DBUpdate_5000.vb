Namespace AccServerManagerVX
''' <summary>
''' Update of a 4410 database to 5.0.0.0: the dialog and steps of Dialog_DBUpdate_5400 with the table routines
''' of this version (Module_DBUpdate).
''' </summary>
Public Class Dialog_DBUpdate_5000
    Inherits Dialog_DBUpdate_5400

    Public Sub New()
        VonVersion = 4410
        NeueVersion = "5.0.0.0"
    End Sub

    Protected Overrides Sub UpdateSteps(stepOK() As Boolean)
        'Tabelle ACCTracks Einträge einfügen
        If Not InsertEntries_TB_ACCTracks_5000() Then stepOK(2) = False
        'Delay 1.0s
        System.Threading.Thread.Sleep(1000)

        BackgroundWorker1.ReportProgress(70)

        'Tabelle DataCars Einträge einfügen
        If Not InsertEntries_TB_DataCars_5000() Then stepOK(3) = False
        'Delay 1.0s
        System.Threading.Thread.Sleep(1000)

        BackgroundWorker1.ReportProgress(85)
        'Tabelle Version updaten
        If Not UpdateEntries_TB_Version_5000() Then stepOK(4) = False
        'Delay 1.0s
        System.Threading.Thread.Sleep(1000)
    End Sub

End Class
End Namespace
