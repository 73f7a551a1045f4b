Namespace AccServerManagerV4
Partial Class Form_Server
    Inherits System.Windows.Forms.Form

    Friend WithEvents Chb_FTPDownloadaktiv As System.Windows.Forms.CheckBox
    Friend WithEvents Chb_FTPUploadaktiv As System.Windows.Forms.CheckBox
    Friend WithEvents Chb_FtpLeaderBoard As System.Windows.Forms.CheckBox
    Friend WithEvents Chb_FtpDelLeaderboard As System.Windows.Forms.CheckBox
    Friend WithEvents Grid_Events As System.Windows.Forms.DataGridView
    Friend WithEvents BindEvent As System.Windows.Forms.BindingSource


    Friend WithEvents Cmd_EventPQQRR As System.Windows.Forms.Button
    Friend WithEvents Cmd_EventPQR As System.Windows.Forms.Button

    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label

    Friend WithEvents Cmd_EventOK As System.Windows.Forms.Button
    Friend WithEvents Cmd_EventEdit As System.Windows.Forms.Button
    Friend WithEvents Cmd_PasswortView As System.Windows.Forms.Button
    Friend WithEvents Cmd_EventDel As System.Windows.Forms.Button
    Friend WithEvents Num_QualifyTime As NumericUpDown
    Friend WithEvents Num_sstartuiz As NumericUpDown
    Friend WithEvents Num_raceoverz As NumericUpDown
    Friend WithEvents Chb_ErundeKurz As CheckBox
    Friend WithEvents Chb_Entry As CheckBox
    Friend WithEvents Txt_FtpInfo As TextBox
    Friend WithEvents Chb_AutoDQ As CheckBox
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents ProgressBar2 As ProgressBar
    Friend WithEvents Num_WaitRennWE As NumericUpDown
    Friend WithEvents Label11 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Num_BStopplaenge As NumericUpDown
    Friend WithEvents Num_PflBStopp As NumericUpDown
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents ChB_TrainingBStopp As CheckBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Chb_PflichtFahrerW As CheckBox
    Friend WithEvents Chb_PflichtReifenW As CheckBox
    Friend WithEvents Chb_PflichtBStopp As CheckBox
    Friend WithEvents Chb_TankenRennen As CheckBox
    Friend WithEvents RButton2 As RadioButton
    Friend WithEvents Label23 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Num_MaxAnzFahrer As NumericUpDown
    Friend WithEvents Label24 As Label
    Friend WithEvents RButton1 As RadioButton
    Friend WithEvents Num_MaxFahrzeit As NumericUpDown
    Friend WithEvents Label26 As Label
    Friend WithEvents RButton_S2 As RadioButton
    Friend WithEvents RButton_S1 As RadioButton
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Num_MaxFahrzeitEinzeln As NumericUpDown
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
End Class
End Namespace
