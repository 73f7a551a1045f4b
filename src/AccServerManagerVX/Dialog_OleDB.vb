Namespace AccServerManagerVX
Public Class Dialog_OleDB

    ''' <summary>
    ''' The path shown is GlobCommonData followed by the fixed file name ACCSM_Datenbank.accdb.
    ''' </summary>
    Private Sub Dialog_OleDB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shown when the OLE DB provider "Microsoft.ACE.OLEDB.12.0" or the database file is missing.
        Lab_Info.Text = "Die Datenbank kann nicht geöffnet werden." & vbLf & vbLf &
            "Es fehlt der Datenbanktreiber (OLE DB-Provider Microsoft.ACE.OLEDB.12.0, Microsoft Access Database Engine) " &
            "oder die Datenbankdatei:" & vbLf & GlobCommonData & "\ACCSM_Datenbank.accdb" & vbLf & vbLf &
            "Datenbank, Server, Eingangsliste, Leaderboard und eSports bleiben gesperrt."
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before closing lets a ShowDialog caller read OK.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

End Class
End Namespace
