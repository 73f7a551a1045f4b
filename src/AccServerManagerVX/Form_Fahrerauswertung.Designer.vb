Namespace AccServerManagerVX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Fahrerauswertung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Fahrerauswertung))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.cmbResultsDelete = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtD1TimeMittel3 = New System.Windows.Forms.TextBox()
        Me.txtD1TimeMittel2 = New System.Windows.Forms.TextBox()
        Me.txtD1TimeMittel1 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Num_D1Sekunden_Min = New System.Windows.Forms.NumericUpDown()
        Me.Num_D1Minuten_Min = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Num_D1Sekunden_Max = New System.Windows.Forms.NumericUpDown()
        Me.Num_D1Minuten_Max = New System.Windows.Forms.NumericUpDown()
        Me.txtFahrerName1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DataGridDriver1 = New System.Windows.Forms.DataGridView()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txtGesRunden1 = New System.Windows.Forms.TextBox()
        Me.txtFahrzeug1 = New System.Windows.Forms.TextBox()
        Me.txtRundenValid1 = New System.Windows.Forms.TextBox()
        Me.txtRundenInvalid1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtD2TimeMittel3 = New System.Windows.Forms.TextBox()
        Me.txtD2TimeMittel2 = New System.Windows.Forms.TextBox()
        Me.txtD2TimeMittel1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Num_D2Sekunden_Min = New System.Windows.Forms.NumericUpDown()
        Me.Num_D2Minuten_Min = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Num_D2Sekunden_Max = New System.Windows.Forms.NumericUpDown()
        Me.Num_D2Minuten_Max = New System.Windows.Forms.NumericUpDown()
        Me.txtRundenInvalid2 = New System.Windows.Forms.TextBox()
        Me.txtRundenValid2 = New System.Windows.Forms.TextBox()
        Me.txtGesRunden2 = New System.Windows.Forms.TextBox()
        Me.txtFahrzeug2 = New System.Windows.Forms.TextBox()
        Me.txtFahrerName2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DataGridDriver2 = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckRace = New System.Windows.Forms.CheckBox()
        Me.CheckQuali = New System.Windows.Forms.CheckBox()
        Me.CheckTraining = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Num_D1Sekunden_Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_D1Minuten_Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_D1Sekunden_Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_D1Minuten_Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridDriver1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Num_D2Sekunden_Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_D2Minuten_Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_D2Sekunden_Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_D2Minuten_Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridDriver2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox16
        '
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Controls.Add(Me.ListBox1)
        Me.GroupBox16.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'ListBox1
        '
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Name = "ListBox1"
        '
        'GroupBox18
        '
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Controls.Add(Me.cmbResultsDelete)
        Me.GroupBox18.Controls.Add(Me.ListBox2)
        Me.GroupBox18.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'cmbResultsDelete
        '
        resources.ApplyResources(Me.cmbResultsDelete, "cmbResultsDelete")
        Me.cmbResultsDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbResultsDelete.Name = "cmbResultsDelete"
        Me.cmbResultsDelete.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        resources.ApplyResources(Me.ListBox2, "ListBox2")
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.txtFahrerName1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.DataGridDriver1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Me.txtGesRunden1)
        Me.GroupBox1.Controls.Add(Me.txtFahrzeug1)
        Me.GroupBox1.Controls.Add(Me.txtRundenValid1)
        Me.GroupBox1.Controls.Add(Me.txtRundenInvalid1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.txtD1TimeMittel3)
        Me.GroupBox4.Controls.Add(Me.txtD1TimeMittel2)
        Me.GroupBox4.Controls.Add(Me.txtD1TimeMittel1)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Num_D1Sekunden_Min)
        Me.GroupBox4.Controls.Add(Me.Num_D1Minuten_Min)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Num_D1Sekunden_Max)
        Me.GroupBox4.Controls.Add(Me.Num_D1Minuten_Max)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label36.Name = "Label36"
        '
        'txtD1TimeMittel3
        '
        resources.ApplyResources(Me.txtD1TimeMittel3, "txtD1TimeMittel3")
        Me.txtD1TimeMittel3.Name = "txtD1TimeMittel3"
        '
        'txtD1TimeMittel2
        '
        resources.ApplyResources(Me.txtD1TimeMittel2, "txtD1TimeMittel2")
        Me.txtD1TimeMittel2.Name = "txtD1TimeMittel2"
        '
        'txtD1TimeMittel1
        '
        resources.ApplyResources(Me.txtD1TimeMittel1, "txtD1TimeMittel1")
        Me.txtD1TimeMittel1.Name = "txtD1TimeMittel1"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label20.Name = "Label20"
        '
        'Num_D1Sekunden_Min
        '
        resources.ApplyResources(Me.Num_D1Sekunden_Min, "Num_D1Sekunden_Min")
        Me.Num_D1Sekunden_Min.Name = "Num_D1Sekunden_Min"
        '
        'Num_D1Minuten_Min
        '
        resources.ApplyResources(Me.Num_D1Minuten_Min, "Num_D1Minuten_Min")
        Me.Num_D1Minuten_Min.Name = "Num_D1Minuten_Min"
        Me.Num_D1Minuten_Min.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Num_D1Sekunden_Max
        '
        resources.ApplyResources(Me.Num_D1Sekunden_Max, "Num_D1Sekunden_Max")
        Me.Num_D1Sekunden_Max.Name = "Num_D1Sekunden_Max"
        Me.Num_D1Sekunden_Max.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Num_D1Minuten_Max
        '
        resources.ApplyResources(Me.Num_D1Minuten_Max, "Num_D1Minuten_Max")
        Me.Num_D1Minuten_Max.Name = "Num_D1Minuten_Max"
        Me.Num_D1Minuten_Max.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'txtFahrerName1
        '
        resources.ApplyResources(Me.txtFahrerName1, "txtFahrerName1")
        Me.txtFahrerName1.BackColor = System.Drawing.SystemColors.Control
        Me.txtFahrerName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFahrerName1.Name = "txtFahrerName1"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'DataGridDriver1
        '
        resources.ApplyResources(Me.DataGridDriver1, "DataGridDriver1")
        Me.DataGridDriver1.AllowUserToAddRows = False
        Me.DataGridDriver1.AllowUserToDeleteRows = False
        Me.DataGridDriver1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridDriver1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridDriver1.EnableHeadersVisualStyles = False
        Me.DataGridDriver1.MultiSelect = False
        Me.DataGridDriver1.Name = "DataGridDriver1"
        Me.DataGridDriver1.ReadOnly = True
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridDriver1.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridDriver1.RowHeadersVisible = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        Me.DataGridDriver1.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridDriver1.RowTemplate.Height = 18
        Me.DataGridDriver1.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridDriver1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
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
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Name = "Label1"
        '
        'DataGridView1
        '
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Beige
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Default
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'txtGesRunden1
        '
        resources.ApplyResources(Me.txtGesRunden1, "txtGesRunden1")
        Me.txtGesRunden1.BackColor = System.Drawing.SystemColors.Control
        Me.txtGesRunden1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGesRunden1.Name = "txtGesRunden1"
        '
        'txtFahrzeug1
        '
        resources.ApplyResources(Me.txtFahrzeug1, "txtFahrzeug1")
        Me.txtFahrzeug1.BackColor = System.Drawing.SystemColors.Control
        Me.txtFahrzeug1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFahrzeug1.Name = "txtFahrzeug1"
        '
        'txtRundenValid1
        '
        resources.ApplyResources(Me.txtRundenValid1, "txtRundenValid1")
        Me.txtRundenValid1.BackColor = System.Drawing.SystemColors.Control
        Me.txtRundenValid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRundenValid1.Name = "txtRundenValid1"
        '
        'txtRundenInvalid1
        '
        resources.ApplyResources(Me.txtRundenInvalid1, "txtRundenInvalid1")
        Me.txtRundenInvalid1.BackColor = System.Drawing.SystemColors.Control
        Me.txtRundenInvalid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRundenInvalid1.Name = "txtRundenInvalid1"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.txtRundenInvalid2)
        Me.GroupBox2.Controls.Add(Me.txtRundenValid2)
        Me.GroupBox2.Controls.Add(Me.txtGesRunden2)
        Me.GroupBox2.Controls.Add(Me.txtFahrzeug2)
        Me.GroupBox2.Controls.Add(Me.txtFahrerName2)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.DataGridDriver2)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.DataGridView2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.txtD2TimeMittel3)
        Me.GroupBox5.Controls.Add(Me.txtD2TimeMittel2)
        Me.GroupBox5.Controls.Add(Me.txtD2TimeMittel1)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.Num_D2Sekunden_Min)
        Me.GroupBox5.Controls.Add(Me.Num_D2Minuten_Min)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.Num_D2Sekunden_Max)
        Me.GroupBox5.Controls.Add(Me.Num_D2Minuten_Max)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label34.Name = "Label34"
        '
        'txtD2TimeMittel3
        '
        resources.ApplyResources(Me.txtD2TimeMittel3, "txtD2TimeMittel3")
        Me.txtD2TimeMittel3.Name = "txtD2TimeMittel3"
        '
        'txtD2TimeMittel2
        '
        resources.ApplyResources(Me.txtD2TimeMittel2, "txtD2TimeMittel2")
        Me.txtD2TimeMittel2.Name = "txtD2TimeMittel2"
        '
        'txtD2TimeMittel1
        '
        resources.ApplyResources(Me.txtD2TimeMittel1, "txtD2TimeMittel1")
        Me.txtD2TimeMittel1.Name = "txtD2TimeMittel1"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label28.Name = "Label28"
        '
        'Num_D2Sekunden_Min
        '
        resources.ApplyResources(Me.Num_D2Sekunden_Min, "Num_D2Sekunden_Min")
        Me.Num_D2Sekunden_Min.Name = "Num_D2Sekunden_Min"
        '
        'Num_D2Minuten_Min
        '
        resources.ApplyResources(Me.Num_D2Minuten_Min, "Num_D2Minuten_Min")
        Me.Num_D2Minuten_Min.Name = "Num_D2Minuten_Min"
        Me.Num_D2Minuten_Min.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'Num_D2Sekunden_Max
        '
        resources.ApplyResources(Me.Num_D2Sekunden_Max, "Num_D2Sekunden_Max")
        Me.Num_D2Sekunden_Max.Name = "Num_D2Sekunden_Max"
        Me.Num_D2Sekunden_Max.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Num_D2Minuten_Max
        '
        resources.ApplyResources(Me.Num_D2Minuten_Max, "Num_D2Minuten_Max")
        Me.Num_D2Minuten_Max.Name = "Num_D2Minuten_Max"
        Me.Num_D2Minuten_Max.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'txtRundenInvalid2
        '
        resources.ApplyResources(Me.txtRundenInvalid2, "txtRundenInvalid2")
        Me.txtRundenInvalid2.BackColor = System.Drawing.SystemColors.Control
        Me.txtRundenInvalid2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRundenInvalid2.Name = "txtRundenInvalid2"
        '
        'txtRundenValid2
        '
        resources.ApplyResources(Me.txtRundenValid2, "txtRundenValid2")
        Me.txtRundenValid2.BackColor = System.Drawing.SystemColors.Control
        Me.txtRundenValid2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRundenValid2.Name = "txtRundenValid2"
        '
        'txtGesRunden2
        '
        resources.ApplyResources(Me.txtGesRunden2, "txtGesRunden2")
        Me.txtGesRunden2.BackColor = System.Drawing.SystemColors.Control
        Me.txtGesRunden2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGesRunden2.Name = "txtGesRunden2"
        '
        'txtFahrzeug2
        '
        resources.ApplyResources(Me.txtFahrzeug2, "txtFahrzeug2")
        Me.txtFahrzeug2.BackColor = System.Drawing.SystemColors.Control
        Me.txtFahrzeug2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFahrzeug2.Name = "txtFahrzeug2"
        '
        'txtFahrerName2
        '
        resources.ApplyResources(Me.txtFahrerName2, "txtFahrerName2")
        Me.txtFahrerName2.BackColor = System.Drawing.SystemColors.Control
        Me.txtFahrerName2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFahrerName2.Name = "txtFahrerName2"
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
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'DataGridDriver2
        '
        resources.ApplyResources(Me.DataGridDriver2, "DataGridDriver2")
        Me.DataGridDriver2.AllowUserToAddRows = False
        Me.DataGridDriver2.AllowUserToDeleteRows = False
        Me.DataGridDriver2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridDriver2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridDriver2.EnableHeadersVisualStyles = False
        Me.DataGridDriver2.MultiSelect = False
        Me.DataGridDriver2.Name = "DataGridDriver2"
        Me.DataGridDriver2.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridDriver2.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridDriver2.RowHeadersVisible = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        Me.DataGridDriver2.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridDriver2.RowTemplate.Height = 18
        Me.DataGridDriver2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Name = "Label2"
        '
        'DataGridView2
        '
        resources.ApplyResources(Me.DataGridView2, "DataGridView2")
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Beige
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.CheckRace)
        Me.GroupBox3.Controls.Add(Me.CheckQuali)
        Me.GroupBox3.Controls.Add(Me.CheckTraining)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'CheckRace
        '
        resources.ApplyResources(Me.CheckRace, "CheckRace")
        Me.CheckRace.Name = "CheckRace"
        Me.CheckRace.UseVisualStyleBackColor = True
        '
        'CheckQuali
        '
        resources.ApplyResources(Me.CheckQuali, "CheckQuali")
        Me.CheckQuali.Name = "CheckQuali"
        Me.CheckQuali.UseVisualStyleBackColor = True
        '
        'CheckTraining
        '
        resources.ApplyResources(Me.CheckTraining, "CheckTraining")
        Me.CheckTraining.Name = "CheckTraining"
        Me.CheckTraining.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Name = "Label3"
        '
        'Form_Fahrerauswertung
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox18)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Fahrerauswertung"
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Num_D1Sekunden_Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_D1Minuten_Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_D1Sekunden_Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_D1Minuten_Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridDriver1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Num_D2Sekunden_Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_D2Minuten_Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_D2Sekunden_Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_D2Minuten_Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridDriver2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents GroupBox18 As GroupBox
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents DataGridDriver1 As DataGridView
    Friend WithEvents DataGridDriver2 As DataGridView
    Friend WithEvents txtRundenInvalid1 As TextBox
    Friend WithEvents txtRundenValid1 As TextBox
    Friend WithEvents txtFahrzeug1 As TextBox
    Friend WithEvents txtFahrerName1 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents txtRundenInvalid2 As TextBox
    Friend WithEvents txtRundenValid2 As TextBox
    Friend WithEvents txtGesRunden2 As TextBox
    Friend WithEvents txtFahrzeug2 As TextBox
    Friend WithEvents txtFahrerName2 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents CheckRace As CheckBox
    Friend WithEvents CheckQuali As CheckBox
    Friend WithEvents CheckTraining As CheckBox
    Friend WithEvents cmbResultsDelete As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Num_D1Sekunden_Min As NumericUpDown
    Friend WithEvents Num_D1Minuten_Min As NumericUpDown
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Num_D1Sekunden_Max As NumericUpDown
    Friend WithEvents Num_D1Minuten_Max As NumericUpDown
    Friend WithEvents txtD1TimeMittel3 As TextBox
    Friend WithEvents txtD1TimeMittel2 As TextBox
    Friend WithEvents txtD1TimeMittel1 As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents txtGesRunden1 As TextBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents txtD2TimeMittel3 As TextBox
    Friend WithEvents txtD2TimeMittel2 As TextBox
    Friend WithEvents txtD2TimeMittel1 As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Num_D2Sekunden_Min As NumericUpDown
    Friend WithEvents Num_D2Minuten_Min As NumericUpDown
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Num_D2Sekunden_Max As NumericUpDown
    Friend WithEvents Num_D2Minuten_Max As NumericUpDown
    Friend WithEvents Label36 As Label
    Friend WithEvents Label34 As Label
End Class
End Namespace
