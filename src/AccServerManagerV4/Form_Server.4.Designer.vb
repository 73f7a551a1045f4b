Namespace AccServerManagerV4
Partial Class Form_Server
    Inherits System.Windows.Forms.Form

    Friend WithEvents Num_MaxCarSlots As System.Windows.Forms.NumericUpDown
    Friend WithEvents Chb_EventRules As System.Windows.Forms.CheckBox
    Friend WithEvents DSet_Event As AccServerManagerV4.DSet_Event
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents txt_BoPListe As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Chb_BoPAktiv As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_stopp As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Grid_AutoRunServer As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Grid_RunServer As System.Windows.Forms.DataGridView
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents BindRunServer As System.Windows.Forms.BindingSource
    Friend WithEvents DSet_RunServer As AccServerManagerV4.DSet_RunServer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmd_ElisteDel As System.Windows.Forms.Button
    Friend WithEvents cmd_BoPDel As System.Windows.Forms.Button
    Friend WithEvents cmd_Timer As System.Windows.Forms.Button
    Friend WithEvents BindAutoRunServ As System.Windows.Forms.BindingSource
    Friend WithEvents TimerAutoRun As System.Windows.Forms.Timer
    Friend WithEvents LBox_Status As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Num_TyreSet As System.Windows.Forms.NumericUpDown
    Friend WithEvents Num_Maxclients As System.Windows.Forms.NumericUpDown
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents RadB_FLap3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents RadB_FLap2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadB_FLap1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_AutoStart As System.Windows.Forms.Button
    Friend WithEvents Lab_Start As System.Windows.Forms.Label
    Friend WithEvents Lab_Time As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents DTPick_DayStopp As System.Windows.Forms.DateTimePicker
    Friend WithEvents DTPick_DayStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Chb_Ideallinie As System.Windows.Forms.CheckBox
    Friend WithEvents Chb_AutoKupplung As System.Windows.Forms.CheckBox
    Friend WithEvents Chb_AutoSchaltung As System.Windows.Forms.CheckBox
    Friend WithEvents Chb_AutoPitlimiter As System.Windows.Forms.CheckBox
    Friend WithEvents Chb_AutoMotor As System.Windows.Forms.CheckBox
End Class
End Namespace
