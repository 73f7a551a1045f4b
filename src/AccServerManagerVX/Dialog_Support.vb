Namespace AccServerManagerVX
Public Class Dialog_Support

    Private Sub Dialog_Support_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shown by the update when the support of the licence has expired.
        Lab_Info.Text = "Ihr Support ist abgelaufen." & vbLf & vbLf &
            "Updates können nur mit aktivem Support installiert werden. Bitte verlängern Sie den Support."
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

End Class
End Namespace
