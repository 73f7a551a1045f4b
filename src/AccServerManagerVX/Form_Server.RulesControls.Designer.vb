Namespace AccServerManagerVX
Partial Class Form_Server
    Inherits System.Windows.Forms.Form

    Friend WithEvents Chb_Entry As CheckBox
    Friend WithEvents Txt_FtpInfo As TextBox
    Friend WithEvents Chb_AutoDQ As CheckBox
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents ProgressBar2 As ProgressBar
    Friend WithEvents Num_MaxCarSlots As NumericUpDown
    Friend WithEvents Chb_EventRules As CheckBox
    Friend WithEvents DSet_Event As AccServerManagerVX.DSet_Event
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents ListBox3 As ListBox
    Friend WithEvents txt_BoPListe As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents Chb_BoPAktiv As CheckBox
    Friend WithEvents cmd_stopp As Button
    Friend WithEvents cmd_ElisteDel As Button
    Friend WithEvents cmd_BoPDel As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Num_Maxclients As NumericUpDown
    Friend WithEvents ProgressBar3 As ProgressBar
    Friend WithEvents GroupBox19 As GroupBox
    Friend WithEvents Chb_Ideallinie As CheckBox
    Friend WithEvents Chb_AutoKupplung As CheckBox
    Friend WithEvents Chb_AutoSchaltung As CheckBox
    Friend WithEvents Chb_AutoPitlimiter As CheckBox
    Friend WithEvents Chb_AutoMotor As CheckBox
    Friend WithEvents Chb_AutoWischer As CheckBox
    Friend WithEvents Chb_AutoLicht As CheckBox
    Friend WithEvents Label52 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Num_StabControl As NumericUpDown
    Friend WithEvents Chb_Lenkhilfe As CheckBox
    Friend WithEvents Label48 As Label
    Friend WithEvents ACCTracks As BindingSource
    Friend WithEvents ACCTracksTA As DSet_EventTableAdapters.ACCTracksTA
    Friend WithEvents TableAdapterManager As DSet_EventTableAdapters.TableAdapterManager
    Friend WithEvents Chb_BopListe As CheckBox
    Friend WithEvents TrackBar_RaceCraft As TrackBar
    Friend WithEvents TrackBar_TrackM As TrackBar
    Friend WithEvents TrackBar_Safety As TrackBar
    Friend WithEvents Chb_QualyLock As CheckBox
    Friend WithEvents Chb_Cars As CheckBox
    Friend WithEvents Chb_AssistR As CheckBox
    Friend WithEvents Label46 As Label
    Friend WithEvents Chb_VorzAbbruch As CheckBox
    Friend WithEvents Button2 As Button
    Friend WithEvents GroupBox27 As GroupBox
    Friend WithEvents Label47 As Label
    Friend WithEvents Chb_dl_AssistR As CheckBox
    Friend WithEvents Chb_dl_Cars As CheckBox
    Friend WithEvents Chb_dl_BopListe As CheckBox
    Friend WithEvents Chb_dl_EventRules As CheckBox
    Friend WithEvents Chb_dl_Entry As CheckBox
    Friend WithEvents Chb_dl_Events As CheckBox
    Friend WithEvents Chb_dl_Settings As CheckBox
    Friend WithEvents Chb_dl_Config As CheckBox
End Class
End Namespace
