Namespace AccServerManagerVX
Public Class Dialog_VSupport

    Private Sub Dialog_VSupport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shown by TimerVS when the support of the licence has expired for this program version.
        Lab_Info.Text = "Ihr Support ist abgelaufen." & vbLf & vbLf &
            "Der Support Ihrer Lizenz gilt bis Version " & GlobSupportVersion & ", installiert ist Version " &
            Application.ProductVersion & "." & vbLf &
            "Das Programm läuft deshalb als Community-Version. Bitte verlängern Sie den Support."
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

End Class
End Namespace
