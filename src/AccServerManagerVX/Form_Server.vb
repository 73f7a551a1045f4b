' Declares the controls of a weather and track area on a server form as Friend WithEvents fields:
' track bars for rain, clouds and temperature, stop checkboxes, labels that show weather values,
' combo boxes for race time, track, time and day, fetch buttons, a track picture and a
' BackgroundWorker. Because every field is WithEvents, event handlers can be bound to them with
' Handles clauses, and assigning a new control to a field moves those bindings to it. A Shared
' SendMessage function with a window-handle signature is also declared.
Namespace AccServerManagerVX
Partial Class Form_Server
    Inherits System.Windows.Forms.Form


    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Rain As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar only yields integer values between its Minimum and Maximum, so any handler
    ''' reading it gets a whole number in that range.
    ''' </summary>
    Friend WithEvents TrackBar_Rain As System.Windows.Forms.TrackBar
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Wolken As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Clouds As System.Windows.Forms.TrackBar
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Temp As System.Windows.Forms.Label
    Friend WithEvents TrackBar_ATemp As System.Windows.Forms.TrackBar
    Friend WithEvents Label39 As System.Windows.Forms.Label
    ''' <summary>
    ''' The two stop checkboxes are independent controls, so both can be checked at the same time.
    ''' </summary>
    Friend WithEvents Chb_GripStop As System.Windows.Forms.CheckBox
    Friend WithEvents Chb_RainStop As System.Windows.Forms.CheckBox
    Friend WithEvents Gruppe_Wetter As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    ''' <summary>
    ''' These view labels are display-only and show values as text.
    ''' </summary>
    Friend WithEvents viewNiederGesamt As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents viewRainProbability As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents viewPressure As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents lviewHumity As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents viewRain As System.Windows.Forms.Label
    Friend WithEvents viewTrack As System.Windows.Forms.Label
    Friend WithEvents viewWolken As System.Windows.Forms.Label
    Friend WithEvents viewTemp As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A ComboBox's SelectedIndex is -1 when nothing is selected, so code reading these boxes must
    ''' handle that case before indexing.
    ''' </summary>
    Friend WithEvents combRaceTime As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cmbKarte As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents CombTracksWeather As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents combTime As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents combTag As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Being WithEvents, these buttons' Click events can be handled through Handles clauses.
    ''' </summary>
    Friend WithEvents cmbWetterAbruf As System.Windows.Forms.Button
    Friend WithEvents cmbDatenAbruf As System.Windows.Forms.Button
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents vaccKlasse As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents vaccVariation As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents vaccRain As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents vaccClouds As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents vaccTemp As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox holds free text, so any date and time read from it has to be parsed and can fail.
    ''' </summary>
    Friend WithEvents txtDateTime As System.Windows.Forms.TextBox
    Friend WithEvents cmbWeathrTransit As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents viewShower As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pbTrackImage As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A BackgroundWorker runs DoWork on a thread-pool thread, so these controls must not be
    ''' touched there. ProgressChanged and RunWorkerCompleted come back on the UI thread when the
    ''' worker is started from it.
    ''' </summary>
    Friend WithEvents BGW_ServerMultiStart As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Msg is a UInteger and wParam and lParam are IntPtr, so both parameters keep pointer width in
    ''' 32-bit and 64-bit processes.
    ''' </summary>
    Private Shared Function SendMessage(hWnd As IntPtr, Msg As UInteger, wParam As IntPtr, lParam As IntPtr) As IntPtr
    End Function


End Class
End Namespace
