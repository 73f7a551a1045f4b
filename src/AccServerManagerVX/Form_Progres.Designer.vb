Namespace AccServerManagerVX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Progres
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Lab_Status1 = New System.Windows.Forms.Label()
        Me.Lab_Status2 = New System.Windows.Forms.Label()
        Me.txt_Info = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 123)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(549, 22)
        Me.ProgressBar1.TabIndex = 0
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(12, 182)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(549, 22)
        Me.ProgressBar2.TabIndex = 1
        Me.ProgressBar2.Visible = False
        '
        'Lab_Status1
        '
        Me.Lab_Status1.AutoSize = True
        Me.Lab_Status1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lab_Status1.Location = New System.Drawing.Point(285, 107)
        Me.Lab_Status1.Name = "Lab_Status1"
        Me.Lab_Status1.Size = New System.Drawing.Size(22, 13)
        Me.Lab_Status1.TabIndex = 6
        Me.Lab_Status1.Text = "     "
        Me.Lab_Status1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_Status2
        '
        Me.Lab_Status2.AutoSize = True
        Me.Lab_Status2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lab_Status2.Location = New System.Drawing.Point(285, 166)
        Me.Lab_Status2.Name = "Lab_Status2"
        Me.Lab_Status2.Size = New System.Drawing.Size(22, 13)
        Me.Lab_Status2.TabIndex = 7
        Me.Lab_Status2.Text = "     "
        Me.Lab_Status2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lab_Status2.Visible = False
        '
        'txt_Info
        '
        Me.txt_Info.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Info.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Info.Location = New System.Drawing.Point(12, 12)
        Me.txt_Info.Multiline = True
        Me.txt_Info.Name = "txt_Info"
        Me.txt_Info.Size = New System.Drawing.Size(549, 69)
        Me.txt_Info.TabIndex = 8
        '
        'Form_Progres
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(573, 238)
        Me.Controls.Add(Me.txt_Info)
        Me.Controls.Add(Me.Lab_Status2)
        Me.Controls.Add(Me.Lab_Status1)
        Me.Controls.Add(Me.ProgressBar2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Name = "Form_Progres"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form_Progres"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents ProgressBar2 As ProgressBar
    Friend WithEvents Lab_Status1 As Label
    Friend WithEvents Lab_Status2 As Label
    Friend WithEvents txt_Info As TextBox
End Class
End Namespace
