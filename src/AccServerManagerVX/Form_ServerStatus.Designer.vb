Namespace AccServerManagerVX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_ServerStatus
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_ServerStatus))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Cmb_SrvIniReset = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Cmd_Stopp = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Grid_RunServer = New System.Windows.Forms.DataGridView()
        Me.Tab_RunServerBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSet_RunServer = New AccServerManagerVX.DSet_RunServer()
        Me.Timer_Status = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Clients = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Lab_GesamtUser = New System.Windows.Forms.Label()
        Me.Lab_GesamtServer = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CB_Aktiv3 = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.nbTimeMinute = New System.Windows.Forms.NumericUpDown()
        Me.nbTimeHour = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CB_Aktiv2 = New System.Windows.Forms.CheckBox()
        Me.RB_Woche7 = New System.Windows.Forms.RadioButton()
        Me.RB_Woche6 = New System.Windows.Forms.RadioButton()
        Me.RB_Woche5 = New System.Windows.Forms.RadioButton()
        Me.RB_Woche4 = New System.Windows.Forms.RadioButton()
        Me.RB_Woche3 = New System.Windows.Forms.RadioButton()
        Me.RB_Woche2 = New System.Windows.Forms.RadioButton()
        Me.RB_Woche1 = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CB_Aktiv1 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DatePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox14.SuspendLayout()
        CType(Me.Grid_RunServer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tab_RunServerBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSet_RunServer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.nbTimeMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nbTimeHour, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox14
        '
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Controls.Add(Me.Cmb_SrvIniReset)
        Me.GroupBox14.Controls.Add(Me.Button2)
        Me.GroupBox14.Controls.Add(Me.Cmd_Stopp)
        Me.GroupBox14.Controls.Add(Me.Label36)
        Me.GroupBox14.Controls.Add(Me.Grid_RunServer)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'Cmb_SrvIniReset
        '
        resources.ApplyResources(Me.Cmb_SrvIniReset, "Cmb_SrvIniReset")
        Me.Cmb_SrvIniReset.Name = "Cmb_SrvIniReset"
        Me.Cmb_SrvIniReset.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Salmon
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Cmd_Stopp
        '
        Me.Cmd_Stopp.BackColor = System.Drawing.Color.Salmon
        resources.ApplyResources(Me.Cmd_Stopp, "Cmd_Stopp")
        Me.Cmd_Stopp.Name = "Cmd_Stopp"
        Me.Cmd_Stopp.UseVisualStyleBackColor = False
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label36.Name = "Label36"
        '
        'Grid_RunServer
        '
        Me.Grid_RunServer.AllowUserToAddRows = False
        Me.Grid_RunServer.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.Grid_RunServer, "Grid_RunServer")
        Me.Grid_RunServer.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.Grid_RunServer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_RunServer.DefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_RunServer.MultiSelect = False
        Me.Grid_RunServer.Name = "Grid_RunServer"
        Me.Grid_RunServer.ReadOnly = True
        Me.Grid_RunServer.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Tab_RunServerBS
        '
        Me.Tab_RunServerBS.DataMember = "Tab_RunServer"
        Me.Tab_RunServerBS.DataSource = Me.DSet_RunServer
        '
        'DSet_RunServer
        '
        Me.DSet_RunServer.DataSetName = "DSet_RunServer"
        Me.DSet_RunServer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Timer_Status
        '
        Me.Timer_Status.Enabled = True
        Me.Timer_Status.Interval = 1500
        '
        'Timer_Clients
        '
        Me.Timer_Clients.Interval = 5000
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Lab_GesamtUser)
        Me.GroupBox1.Controls.Add(Me.Lab_GesamtServer)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Lab_GesamtUser
        '
        resources.ApplyResources(Me.Lab_GesamtUser, "Lab_GesamtUser")
        Me.Lab_GesamtUser.Name = "Lab_GesamtUser"
        '
        'Lab_GesamtServer
        '
        resources.ApplyResources(Me.Lab_GesamtServer, "Lab_GesamtServer")
        Me.Lab_GesamtServer.Name = "Lab_GesamtServer"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Name = "Label1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Name = "Label2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CB_Aktiv3)
        Me.GroupBox3.Controls.Add(Me.GroupBox6)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.Label9)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'CB_Aktiv3
        '
        resources.ApplyResources(Me.CB_Aktiv3, "CB_Aktiv3")
        Me.CB_Aktiv3.ForeColor = System.Drawing.Color.MediumBlue
        Me.CB_Aktiv3.Name = "CB_Aktiv3"
        Me.CB_Aktiv3.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.nbTimeMinute)
        Me.GroupBox6.Controls.Add(Me.nbTimeHour)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.Label6)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label11.Name = "Label11"
        '
        'nbTimeMinute
        '
        resources.ApplyResources(Me.nbTimeMinute, "nbTimeMinute")
        Me.nbTimeMinute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nbTimeMinute.Name = "nbTimeMinute"
        '
        'nbTimeHour
        '
        resources.ApplyResources(Me.nbTimeHour, "nbTimeHour")
        Me.nbTimeHour.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nbTimeHour.Name = "nbTimeHour"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CB_Aktiv2)
        Me.GroupBox5.Controls.Add(Me.RB_Woche7)
        Me.GroupBox5.Controls.Add(Me.RB_Woche6)
        Me.GroupBox5.Controls.Add(Me.RB_Woche5)
        Me.GroupBox5.Controls.Add(Me.RB_Woche4)
        Me.GroupBox5.Controls.Add(Me.RB_Woche3)
        Me.GroupBox5.Controls.Add(Me.RB_Woche2)
        Me.GroupBox5.Controls.Add(Me.RB_Woche1)
        Me.GroupBox5.Controls.Add(Me.Label10)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'CB_Aktiv2
        '
        resources.ApplyResources(Me.CB_Aktiv2, "CB_Aktiv2")
        Me.CB_Aktiv2.Name = "CB_Aktiv2"
        Me.CB_Aktiv2.UseVisualStyleBackColor = True
        '
        'RB_Woche7
        '
        resources.ApplyResources(Me.RB_Woche7, "RB_Woche7")
        Me.RB_Woche7.Name = "RB_Woche7"
        Me.RB_Woche7.TabStop = True
        Me.RB_Woche7.UseVisualStyleBackColor = True
        '
        'RB_Woche6
        '
        resources.ApplyResources(Me.RB_Woche6, "RB_Woche6")
        Me.RB_Woche6.Name = "RB_Woche6"
        Me.RB_Woche6.TabStop = True
        Me.RB_Woche6.UseVisualStyleBackColor = True
        '
        'RB_Woche5
        '
        resources.ApplyResources(Me.RB_Woche5, "RB_Woche5")
        Me.RB_Woche5.Name = "RB_Woche5"
        Me.RB_Woche5.TabStop = True
        Me.RB_Woche5.UseVisualStyleBackColor = True
        '
        'RB_Woche4
        '
        resources.ApplyResources(Me.RB_Woche4, "RB_Woche4")
        Me.RB_Woche4.Name = "RB_Woche4"
        Me.RB_Woche4.TabStop = True
        Me.RB_Woche4.UseVisualStyleBackColor = True
        '
        'RB_Woche3
        '
        resources.ApplyResources(Me.RB_Woche3, "RB_Woche3")
        Me.RB_Woche3.Name = "RB_Woche3"
        Me.RB_Woche3.TabStop = True
        Me.RB_Woche3.UseVisualStyleBackColor = True
        '
        'RB_Woche2
        '
        resources.ApplyResources(Me.RB_Woche2, "RB_Woche2")
        Me.RB_Woche2.Name = "RB_Woche2"
        Me.RB_Woche2.TabStop = True
        Me.RB_Woche2.UseVisualStyleBackColor = True
        '
        'RB_Woche1
        '
        resources.ApplyResources(Me.RB_Woche1, "RB_Woche1")
        Me.RB_Woche1.Name = "RB_Woche1"
        Me.RB_Woche1.TabStop = True
        Me.RB_Woche1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label10.Name = "Label10"
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CB_Aktiv1)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.DatePicker)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'CB_Aktiv1
        '
        resources.ApplyResources(Me.CB_Aktiv1, "CB_Aktiv1")
        Me.CB_Aktiv1.Checked = True
        Me.CB_Aktiv1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Aktiv1.Name = "CB_Aktiv1"
        Me.CB_Aktiv1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label8.Name = "Label8"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'DatePicker
        '
        Me.DatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DatePicker, "DatePicker")
        Me.DatePicker.MinDate = New Date(2023, 1, 1, 0, 0, 0, 0)
        Me.DatePicker.Name = "DatePicker"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label9.Name = "Label9"
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Form_ServerStatus
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox14)
        Me.Name = "Form_ServerStatus"
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.Grid_RunServer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tab_RunServerBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSet_RunServer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.nbTimeMinute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nbTimeHour, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents Cmd_Stopp As Button
    Friend WithEvents Label36 As Label
    Friend WithEvents Grid_RunServer As DataGridView
    Friend WithEvents Timer_Status As Timer
    Friend WithEvents Tab_RunServerBS As BindingSource
    Friend WithEvents DSet_RunServer As DSet_RunServer
    Friend WithEvents Timer_Clients As Timer
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Lab_GesamtUser As Label
    Friend WithEvents Lab_GesamtServer As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label9 As Label
    Friend WithEvents DatePicker As DateTimePicker
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents nbTimeHour As NumericUpDown
    Friend WithEvents nbTimeMinute As NumericUpDown
    Friend WithEvents Button5 As Button
    Friend WithEvents Cmb_SrvIniReset As Button
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Label10 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label8 As Label
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents RB_Woche3 As RadioButton
    Friend WithEvents RB_Woche2 As RadioButton
    Friend WithEvents RB_Woche1 As RadioButton
    Friend WithEvents Label11 As Label
    Friend WithEvents RB_Woche7 As RadioButton
    Friend WithEvents RB_Woche6 As RadioButton
    Friend WithEvents RB_Woche5 As RadioButton
    Friend WithEvents RB_Woche4 As RadioButton
    Friend WithEvents CB_Aktiv1 As CheckBox
    Friend WithEvents CB_Aktiv3 As CheckBox
    Friend WithEvents CB_Aktiv2 As CheckBox
End Class
End Namespace
