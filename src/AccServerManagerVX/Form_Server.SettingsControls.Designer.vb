Namespace AccServerManagerVX
Partial Class Form_Server
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Cmd_setdel As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents GroupBox23 As GroupBox
    Friend WithEvents Label57 As Label
    Friend WithEvents txtZuschauerPW As TextBox
    Friend WithEvents txt_servadminpw As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txt_servpw As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Rating As GroupBox
    Friend WithEvents Chb_ServerLock As CheckBox
    Friend WithEvents Label_RaceCraft As Label
    Friend WithEvents Label_TrackM As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents txt_settings As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Chb_Leaderboard As CheckBox
    Friend WithEvents txt_Eingangsliste As TextBox
    Friend WithEvents Label67 As Label
    Friend WithEvents Chb_EListeaktiv As CheckBox
    Friend WithEvents Chb_ServerLobby As CheckBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txt_tcp As TextBox
    Friend WithEvents txt_servername As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents txt_udp As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Cmd_setsave As Button
    Friend WithEvents cmd_start As Button
    Friend WithEvents Label_Savety As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Cmd_FtpStart As Button
    Friend WithEvents ToolTip_Server As ToolTip
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Chb_Events As CheckBox
    Friend WithEvents Chb_Settings As CheckBox
    Friend WithEvents Chb_Config As CheckBox
    Friend WithEvents Chb_Accs As CheckBox
    Friend WithEvents ListBox6 As ListBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents Chb_FTPDownloadaktiv As CheckBox
    Friend WithEvents Chb_FTPUploadaktiv As CheckBox
    Friend WithEvents Chb_FtpLeaderBoard As CheckBox
    Friend WithEvents Chb_FtpDelLeaderboard As CheckBox
    Friend WithEvents BindEvent As BindingSource
    Friend WithEvents Cmd_PasswortView As Button
End Class
End Namespace
