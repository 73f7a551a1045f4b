Namespace AccServerManagerVX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_ServerTimerStart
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_ServerTimerStart))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Num_ServStartMinute = New System.Windows.Forms.ComboBox()
        Me.Num_ServStartStunde = New System.Windows.Forms.ComboBox()
        Me.Num_ServStartJahr = New System.Windows.Forms.ComboBox()
        Me.Num_ServStartMonat = New System.Windows.Forms.ComboBox()
        Me.Num_ServStartTag = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmd_AutoStart = New System.Windows.Forms.Button()
        Me.Lab_Start = New System.Windows.Forms.Label()
        Me.Lab_Time = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmd_Timer = New System.Windows.Forms.Button()
        Me.Cmb_TimerstartDelete = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Chb_Queue = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Txt_ServerName = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Num_ServStoppMinute = New System.Windows.Forms.ComboBox()
        Me.Num_ServStoppStunde = New System.Windows.Forms.ComboBox()
        Me.Num_ServStoppJahr = New System.Windows.Forms.ComboBox()
        Me.Num_ServStoppMonat = New System.Windows.Forms.ComboBox()
        Me.Num_ServStoppTag = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Grid_AutoRunServer = New System.Windows.Forms.DataGridView()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QueueDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServernameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LobbynameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StoppDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TCPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UDPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tab_AutoRunServerBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSet_ServerTimer = New AccServerManagerVX.DSet_ServerTimer()
        Me.Timer_AnzTimerTabelle = New System.Windows.Forms.Timer(Me.components)
        Me.AutoRunServerTA = New AccServerManagerVX.DSet_ServerTimerTableAdapters.AutoRunServerTA()
        Me.TableAdapterManager = New AccServerManagerVX.DSet_ServerTimerTableAdapters.TableAdapterManager()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.Grid_AutoRunServer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tab_AutoRunServerBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSet_ServerTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox13
        '
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Controls.Add(Me.Num_ServStartMinute)
        Me.GroupBox13.Controls.Add(Me.Num_ServStartStunde)
        Me.GroupBox13.Controls.Add(Me.Num_ServStartJahr)
        Me.GroupBox13.Controls.Add(Me.Num_ServStartMonat)
        Me.GroupBox13.Controls.Add(Me.Num_ServStartTag)
        Me.GroupBox13.Controls.Add(Me.Label6)
        Me.GroupBox13.Controls.Add(Me.Label5)
        Me.GroupBox13.Controls.Add(Me.Label3)
        Me.GroupBox13.Controls.Add(Me.Label2)
        Me.GroupBox13.Controls.Add(Me.Label1)
        Me.GroupBox13.Controls.Add(Me.Label35)
        Me.GroupBox13.Controls.Add(Me.Label4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'Num_ServStartMinute
        '
        resources.ApplyResources(Me.Num_ServStartMinute, "Num_ServStartMinute")
        Me.Num_ServStartMinute.FormattingEnabled = True
        Me.Num_ServStartMinute.Name = "Num_ServStartMinute"
        '
        'Num_ServStartStunde
        '
        resources.ApplyResources(Me.Num_ServStartStunde, "Num_ServStartStunde")
        Me.Num_ServStartStunde.FormattingEnabled = True
        Me.Num_ServStartStunde.Name = "Num_ServStartStunde"
        '
        'Num_ServStartJahr
        '
        resources.ApplyResources(Me.Num_ServStartJahr, "Num_ServStartJahr")
        Me.Num_ServStartJahr.FormattingEnabled = True
        Me.Num_ServStartJahr.Name = "Num_ServStartJahr"
        '
        'Num_ServStartMonat
        '
        resources.ApplyResources(Me.Num_ServStartMonat, "Num_ServStartMonat")
        Me.Num_ServStartMonat.FormattingEnabled = True
        Me.Num_ServStartMonat.Name = "Num_ServStartMonat"
        '
        'Num_ServStartTag
        '
        resources.ApplyResources(Me.Num_ServStartTag, "Num_ServStartTag")
        Me.Num_ServStartTag.FormattingEnabled = True
        Me.Num_ServStartTag.Name = "Num_ServStartTag"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.BackColor = System.Drawing.SystemColors.Window
        Me.Label35.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label35.Name = "Label35"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'cmd_AutoStart
        '
        resources.ApplyResources(Me.cmd_AutoStart, "cmd_AutoStart")
        Me.cmd_AutoStart.Name = "cmd_AutoStart"
        Me.cmd_AutoStart.UseVisualStyleBackColor = True
        '
        'Lab_Start
        '
        resources.ApplyResources(Me.Lab_Start, "Lab_Start")
        Me.Lab_Start.Name = "Lab_Start"
        '
        'Lab_Time
        '
        resources.ApplyResources(Me.Lab_Time, "Lab_Time")
        Me.Lab_Time.Name = "Lab_Time"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.ListBox1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'ListBox1
        '
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Name = "ListBox1"
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox17)
        Me.TabPage1.Controls.Add(Me.cmd_Timer)
        Me.TabPage1.Controls.Add(Me.Cmb_TimerstartDelete)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.cmd_AutoStart)
        Me.TabPage1.Controls.Add(Me.GroupBox16)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox13)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.Lab_Time)
        Me.GroupBox4.Controls.Add(Me.Lab_Start)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'GroupBox17
        '
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Controls.Add(Me.Label15)
        Me.GroupBox17.Controls.Add(Me.PictureBox6)
        Me.GroupBox17.Controls.Add(Me.Label50)
        Me.GroupBox17.Controls.Add(Me.PictureBox4)
        Me.GroupBox17.Controls.Add(Me.Label45)
        Me.GroupBox17.Controls.Add(Me.PictureBox3)
        Me.GroupBox17.Controls.Add(Me.Label44)
        Me.GroupBox17.Controls.Add(Me.PictureBox2)
        Me.GroupBox17.Controls.Add(Me.Label34)
        Me.GroupBox17.Controls.Add(Me.PictureBox1)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'PictureBox6
        '
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.BackColor = System.Drawing.Color.Red
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        '
        'PictureBox4
        '
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.BackColor = System.Drawing.Color.Fuchsia
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        '
        'PictureBox3
        '
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.BackColor = System.Drawing.Color.Tan
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackColor = System.Drawing.Color.Yellow
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'cmd_Timer
        '
        resources.ApplyResources(Me.cmd_Timer, "cmd_Timer")
        Me.cmd_Timer.BackColor = System.Drawing.Color.Salmon
        Me.cmd_Timer.Name = "cmd_Timer"
        Me.cmd_Timer.UseVisualStyleBackColor = False
        '
        'Cmb_TimerstartDelete
        '
        resources.ApplyResources(Me.Cmb_TimerstartDelete, "Cmb_TimerstartDelete")
        Me.Cmb_TimerstartDelete.Name = "Cmb_TimerstartDelete"
        Me.Cmb_TimerstartDelete.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Chb_Queue)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.Txt_ServerName)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Chb_Queue
        '
        resources.ApplyResources(Me.Chb_Queue, "Chb_Queue")
        Me.Chb_Queue.Name = "Chb_Queue"
        Me.Chb_Queue.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Txt_ServerName
        '
        resources.ApplyResources(Me.Txt_ServerName, "Txt_ServerName")
        Me.Txt_ServerName.Name = "Txt_ServerName"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.Num_ServStoppMinute)
        Me.GroupBox1.Controls.Add(Me.Num_ServStoppStunde)
        Me.GroupBox1.Controls.Add(Me.Num_ServStoppJahr)
        Me.GroupBox1.Controls.Add(Me.Num_ServStoppMonat)
        Me.GroupBox1.Controls.Add(Me.Num_ServStoppTag)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Num_ServStoppMinute
        '
        resources.ApplyResources(Me.Num_ServStoppMinute, "Num_ServStoppMinute")
        Me.Num_ServStoppMinute.FormattingEnabled = True
        Me.Num_ServStoppMinute.Name = "Num_ServStoppMinute"
        '
        'Num_ServStoppStunde
        '
        resources.ApplyResources(Me.Num_ServStoppStunde, "Num_ServStoppStunde")
        Me.Num_ServStoppStunde.FormattingEnabled = True
        Me.Num_ServStoppStunde.Name = "Num_ServStoppStunde"
        '
        'Num_ServStoppJahr
        '
        resources.ApplyResources(Me.Num_ServStoppJahr, "Num_ServStoppJahr")
        Me.Num_ServStoppJahr.FormattingEnabled = True
        Me.Num_ServStoppJahr.Name = "Num_ServStoppJahr"
        '
        'Num_ServStoppMonat
        '
        resources.ApplyResources(Me.Num_ServStoppMonat, "Num_ServStoppMonat")
        Me.Num_ServStoppMonat.FormattingEnabled = True
        Me.Num_ServStoppMonat.Name = "Num_ServStoppMonat"
        '
        'Num_ServStoppTag
        '
        resources.ApplyResources(Me.Num_ServStoppTag, "Num_ServStoppTag")
        Me.Num_ServStoppTag.FormattingEnabled = True
        Me.Num_ServStoppTag.Name = "Num_ServStoppTag"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.BackColor = System.Drawing.SystemColors.Window
        Me.Label12.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'GroupBox16
        '
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Controls.Add(Me.Label37)
        Me.GroupBox16.Controls.Add(Me.Grid_AutoRunServer)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.BackColor = System.Drawing.SystemColors.Window
        Me.Label37.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label37.Name = "Label37"
        '
        'Grid_AutoRunServer
        '
        resources.ApplyResources(Me.Grid_AutoRunServer, "Grid_AutoRunServer")
        Me.Grid_AutoRunServer.AllowUserToAddRows = False
        Me.Grid_AutoRunServer.AutoGenerateColumns = False
        Me.Grid_AutoRunServer.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.Grid_AutoRunServer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_AutoRunServer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StatusDataGridViewTextBoxColumn, Me.QueueDataGridViewCheckBoxColumn, Me.PIDDataGridViewTextBoxColumn, Me.ServernameDataGridViewTextBoxColumn, Me.LobbynameDataGridViewTextBoxColumn, Me.StartDataGridViewTextBoxColumn, Me.StoppDataGridViewTextBoxColumn, Me.TCPDataGridViewTextBoxColumn, Me.UDPDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn})
        Me.Grid_AutoRunServer.DataSource = Me.Tab_AutoRunServerBS
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_AutoRunServer.DefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_AutoRunServer.Name = "Grid_AutoRunServer"
        Me.Grid_AutoRunServer.ReadOnly = True
        Me.Grid_AutoRunServer.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        resources.ApplyResources(Me.StatusDataGridViewTextBoxColumn, "StatusDataGridViewTextBoxColumn")
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QueueDataGridViewCheckBoxColumn
        '
        Me.QueueDataGridViewCheckBoxColumn.DataPropertyName = "Queue"
        resources.ApplyResources(Me.QueueDataGridViewCheckBoxColumn, "QueueDataGridViewCheckBoxColumn")
        Me.QueueDataGridViewCheckBoxColumn.Name = "QueueDataGridViewCheckBoxColumn"
        Me.QueueDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'PIDDataGridViewTextBoxColumn
        '
        Me.PIDDataGridViewTextBoxColumn.DataPropertyName = "PID"
        resources.ApplyResources(Me.PIDDataGridViewTextBoxColumn, "PIDDataGridViewTextBoxColumn")
        Me.PIDDataGridViewTextBoxColumn.Name = "PIDDataGridViewTextBoxColumn"
        Me.PIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ServernameDataGridViewTextBoxColumn
        '
        Me.ServernameDataGridViewTextBoxColumn.DataPropertyName = "Servername"
        resources.ApplyResources(Me.ServernameDataGridViewTextBoxColumn, "ServernameDataGridViewTextBoxColumn")
        Me.ServernameDataGridViewTextBoxColumn.Name = "ServernameDataGridViewTextBoxColumn"
        Me.ServernameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LobbynameDataGridViewTextBoxColumn
        '
        Me.LobbynameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LobbynameDataGridViewTextBoxColumn.DataPropertyName = "Lobbyname"
        resources.ApplyResources(Me.LobbynameDataGridViewTextBoxColumn, "LobbynameDataGridViewTextBoxColumn")
        Me.LobbynameDataGridViewTextBoxColumn.Name = "LobbynameDataGridViewTextBoxColumn"
        Me.LobbynameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StartDataGridViewTextBoxColumn
        '
        Me.StartDataGridViewTextBoxColumn.DataPropertyName = "Start"
        resources.ApplyResources(Me.StartDataGridViewTextBoxColumn, "StartDataGridViewTextBoxColumn")
        Me.StartDataGridViewTextBoxColumn.Name = "StartDataGridViewTextBoxColumn"
        Me.StartDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StoppDataGridViewTextBoxColumn
        '
        Me.StoppDataGridViewTextBoxColumn.DataPropertyName = "Stopp"
        resources.ApplyResources(Me.StoppDataGridViewTextBoxColumn, "StoppDataGridViewTextBoxColumn")
        Me.StoppDataGridViewTextBoxColumn.Name = "StoppDataGridViewTextBoxColumn"
        Me.StoppDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TCPDataGridViewTextBoxColumn
        '
        Me.TCPDataGridViewTextBoxColumn.DataPropertyName = "TCP"
        resources.ApplyResources(Me.TCPDataGridViewTextBoxColumn, "TCPDataGridViewTextBoxColumn")
        Me.TCPDataGridViewTextBoxColumn.Name = "TCPDataGridViewTextBoxColumn"
        Me.TCPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UDPDataGridViewTextBoxColumn
        '
        Me.UDPDataGridViewTextBoxColumn.DataPropertyName = "UDP"
        resources.ApplyResources(Me.UDPDataGridViewTextBoxColumn, "UDPDataGridViewTextBoxColumn")
        Me.UDPDataGridViewTextBoxColumn.Name = "UDPDataGridViewTextBoxColumn"
        Me.UDPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Tab_AutoRunServerBS
        '
        Me.Tab_AutoRunServerBS.DataMember = "Tab_AutoRunServer"
        Me.Tab_AutoRunServerBS.DataSource = Me.DSet_ServerTimer
        '
        'DSet_ServerTimer
        '
        Me.DSet_ServerTimer.DataSetName = "DSet_ServerTimer"
        Me.DSet_ServerTimer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Timer_AnzTimerTabelle
        '
        Me.Timer_AnzTimerTabelle.Enabled = True
        Me.Timer_AnzTimerTabelle.Interval = 1000
        '
        'AutoRunServerTA
        '
        Me.AutoRunServerTA.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AutoRunServerTA = Me.AutoRunServerTA
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = AccServerManagerVX.DSet_ServerTimerTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Form_ServerTimerStart
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form_ServerTimerStart"
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.Grid_AutoRunServer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tab_AutoRunServerBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSet_ServerTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox13 As Windows.Forms.GroupBox
    Friend WithEvents cmd_AutoStart As Windows.Forms.Button
    Friend WithEvents Lab_Start As Windows.Forms.Label
    Friend WithEvents Lab_Time As Windows.Forms.Label
    Friend WithEvents Label35 As Windows.Forms.Label
    Friend WithEvents GroupBox2 As Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As Windows.Forms.ListBox
    Friend WithEvents TabControl1 As Windows.Forms.TabControl
    Friend WithEvents TabPage1 As Windows.Forms.TabPage
    Friend WithEvents GroupBox16 As Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As Windows.Forms.GroupBox
    Friend WithEvents Label50 As Windows.Forms.Label
    Friend WithEvents PictureBox4 As Windows.Forms.PictureBox
    Friend WithEvents Label45 As Windows.Forms.Label
    Friend WithEvents PictureBox3 As Windows.Forms.PictureBox
    Friend WithEvents Label44 As Windows.Forms.Label
    Friend WithEvents PictureBox2 As Windows.Forms.PictureBox
    Friend WithEvents Label34 As Windows.Forms.Label
    Friend WithEvents PictureBox1 As Windows.Forms.PictureBox
    Friend WithEvents cmd_Timer As Windows.Forms.Button
    Friend WithEvents Label37 As Windows.Forms.Label
    Friend WithEvents Grid_AutoRunServer As Windows.Forms.DataGridView
    Friend WithEvents Button1 As Windows.Forms.Button
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents GroupBox1 As Windows.Forms.GroupBox
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents Label8 As Windows.Forms.Label
    Friend WithEvents Label9 As Windows.Forms.Label
    Friend WithEvents Label10 As Windows.Forms.Label
    Friend WithEvents Label11 As Windows.Forms.Label
    Friend WithEvents Label12 As Windows.Forms.Label
    Friend WithEvents Label13 As Windows.Forms.Label
    Friend WithEvents Timer_AnzTimerTabelle As Windows.Forms.Timer
    Friend WithEvents GroupBox3 As Windows.Forms.GroupBox
    Friend WithEvents Txt_ServerName As Windows.Forms.TextBox
    Friend WithEvents Label14 As Windows.Forms.Label
    Friend WithEvents Chb_Queue As Windows.Forms.CheckBox
    Friend WithEvents DSet_ServerTimer As DSet_ServerTimer
    Friend WithEvents Tab_AutoRunServerBS As BindingSource
    Friend WithEvents AutoRunServerTA As DSet_ServerTimerTableAdapters.AutoRunServerTA
    Friend WithEvents TableAdapterManager As DSet_ServerTimerTableAdapters.TableAdapterManager
    Friend WithEvents Cmb_TimerstartDelete As Windows.Forms.Button
    Friend WithEvents StatusDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QueueDataGridViewCheckBoxColumn As Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PIDDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServernameDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LobbynameDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StoppDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TCPDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UDPDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox4 As Windows.Forms.GroupBox
    Friend WithEvents Label15 As Windows.Forms.Label
    Friend WithEvents PictureBox6 As Windows.Forms.PictureBox
    Friend WithEvents Num_ServStartTag As ComboBox
    Friend WithEvents Num_ServStartMonat As ComboBox
    Friend WithEvents Num_ServStartJahr As ComboBox
    Friend WithEvents Num_ServStartStunde As ComboBox
    Friend WithEvents Num_ServStartMinute As ComboBox
    Friend WithEvents Num_ServStoppMinute As ComboBox
    Friend WithEvents Num_ServStoppStunde As ComboBox
    Friend WithEvents Num_ServStoppJahr As ComboBox
    Friend WithEvents Num_ServStoppMonat As ComboBox
    Friend WithEvents Num_ServStoppTag As ComboBox
End Class
End Namespace
