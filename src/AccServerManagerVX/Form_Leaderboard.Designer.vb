Namespace AccServerManagerVX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Leaderboard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Leaderboard))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.RB_RListe_Hot = New System.Windows.Forms.RadioButton()
        Me.RB_RListe_RZeit = New System.Windows.Forms.RadioButton()
        Me.RB_RListe_GZeit = New System.Windows.Forms.RadioButton()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Label_Settingname = New System.Windows.Forms.Label()
        Me.Grid_LeaderB = New System.Windows.Forms.DataGridView()
        Me.PlatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZeitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KurzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LapsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FahrzeugDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TB_DataCars = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSet_EntryList = New AccServerManagerVX.DSet_EntryList()
        Me.BindLB = New System.Windows.Forms.BindingSource(Me.components)
        Me.TB_DataCarsTA = New AccServerManagerVX.DSet_EntryListTableAdapters.TB_DataCarsTA()
        Me.TableAdapterManager = New AccServerManagerVX.DSet_EntryListTableAdapters.TableAdapterManager()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RBut_Filter3 = New System.Windows.Forms.RadioButton()
        Me.RBut_Filter2 = New System.Windows.Forms.RadioButton()
        Me.RBut_Filter1 = New System.Windows.Forms.RadioButton()
        Me.Cmb_GAuswertung = New System.Windows.Forms.Button()
        Me.DSet_LBErgebnis1 = New AccServerManagerVX.DSet_LBErgebnis()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.Grid_LeaderB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_DataCars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSet_EntryList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindLB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DSet_LBErgebnis1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox14
        '
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Controls.Add(Me.RB_RListe_Hot)
        Me.GroupBox14.Controls.Add(Me.RB_RListe_RZeit)
        Me.GroupBox14.Controls.Add(Me.RB_RListe_GZeit)
        Me.GroupBox14.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'RB_RListe_Hot
        '
        resources.ApplyResources(Me.RB_RListe_Hot, "RB_RListe_Hot")
        Me.RB_RListe_Hot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RB_RListe_Hot.Name = "RB_RListe_Hot"
        Me.RB_RListe_Hot.UseVisualStyleBackColor = True
        '
        'RB_RListe_RZeit
        '
        resources.ApplyResources(Me.RB_RListe_RZeit, "RB_RListe_RZeit")
        Me.RB_RListe_RZeit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RB_RListe_RZeit.Name = "RB_RListe_RZeit"
        Me.RB_RListe_RZeit.UseVisualStyleBackColor = True
        '
        'RB_RListe_GZeit
        '
        resources.ApplyResources(Me.RB_RListe_GZeit, "RB_RListe_GZeit")
        Me.RB_RListe_GZeit.Checked = True
        Me.RB_RListe_GZeit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RB_RListe_GZeit.Name = "RB_RListe_GZeit"
        Me.RB_RListe_GZeit.TabStop = True
        Me.RB_RListe_GZeit.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Controls.Add(Me.ListBox5)
        Me.GroupBox18.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'ListBox5
        '
        resources.ApplyResources(Me.ListBox5, "ListBox5")
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Name = "ListBox5"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.ListBox4)
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'ListBox4
        '
        resources.ApplyResources(Me.ListBox4, "ListBox4")
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Name = "ListBox4"
        '
        'Label_Settingname
        '
        resources.ApplyResources(Me.Label_Settingname, "Label_Settingname")
        Me.Label_Settingname.Name = "Label_Settingname"
        '
        'Grid_LeaderB
        '
        Me.Grid_LeaderB.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Beige
        Me.Grid_LeaderB.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.Grid_LeaderB, "Grid_LeaderB")
        Me.Grid_LeaderB.AutoGenerateColumns = False
        Me.Grid_LeaderB.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.Grid_LeaderB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_LeaderB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PlatzDataGridViewTextBoxColumn, Me.ZeitDataGridViewTextBoxColumn, Me.KurzDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.LapsDataGridViewTextBoxColumn, Me.StartNrDataGridViewTextBoxColumn, Me.FahrzeugDataGridViewTextBoxColumn})
        Me.Grid_LeaderB.DataSource = Me.BindLB
        Me.Grid_LeaderB.Name = "Grid_LeaderB"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Bisque
        Me.Grid_LeaderB.RowsDefaultCellStyle = DataGridViewCellStyle2
        '
        'PlatzDataGridViewTextBoxColumn
        '
        Me.PlatzDataGridViewTextBoxColumn.DataPropertyName = "Platz"
        resources.ApplyResources(Me.PlatzDataGridViewTextBoxColumn, "PlatzDataGridViewTextBoxColumn")
        Me.PlatzDataGridViewTextBoxColumn.Name = "PlatzDataGridViewTextBoxColumn"
        '
        'ZeitDataGridViewTextBoxColumn
        '
        Me.ZeitDataGridViewTextBoxColumn.DataPropertyName = "Zeit"
        resources.ApplyResources(Me.ZeitDataGridViewTextBoxColumn, "ZeitDataGridViewTextBoxColumn")
        Me.ZeitDataGridViewTextBoxColumn.Name = "ZeitDataGridViewTextBoxColumn"
        '
        'KurzDataGridViewTextBoxColumn
        '
        Me.KurzDataGridViewTextBoxColumn.DataPropertyName = "Kurz"
        resources.ApplyResources(Me.KurzDataGridViewTextBoxColumn, "KurzDataGridViewTextBoxColumn")
        Me.KurzDataGridViewTextBoxColumn.Name = "KurzDataGridViewTextBoxColumn"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        resources.ApplyResources(Me.NameDataGridViewTextBoxColumn, "NameDataGridViewTextBoxColumn")
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'LapsDataGridViewTextBoxColumn
        '
        Me.LapsDataGridViewTextBoxColumn.DataPropertyName = "Laps"
        resources.ApplyResources(Me.LapsDataGridViewTextBoxColumn, "LapsDataGridViewTextBoxColumn")
        Me.LapsDataGridViewTextBoxColumn.Name = "LapsDataGridViewTextBoxColumn"
        '
        'StartNrDataGridViewTextBoxColumn
        '
        Me.StartNrDataGridViewTextBoxColumn.DataPropertyName = "StartNr"
        resources.ApplyResources(Me.StartNrDataGridViewTextBoxColumn, "StartNrDataGridViewTextBoxColumn")
        Me.StartNrDataGridViewTextBoxColumn.Name = "StartNrDataGridViewTextBoxColumn"
        '
        'FahrzeugDataGridViewTextBoxColumn
        '
        Me.FahrzeugDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FahrzeugDataGridViewTextBoxColumn.DataPropertyName = "Fahrzeug"
        Me.FahrzeugDataGridViewTextBoxColumn.DataSource = Me.TB_DataCars
        Me.FahrzeugDataGridViewTextBoxColumn.DisplayMember = "Fahrzeug"
        Me.FahrzeugDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.FahrzeugDataGridViewTextBoxColumn, "FahrzeugDataGridViewTextBoxColumn")
        Me.FahrzeugDataGridViewTextBoxColumn.Name = "FahrzeugDataGridViewTextBoxColumn"
        Me.FahrzeugDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FahrzeugDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.FahrzeugDataGridViewTextBoxColumn.ValueMember = "ID"
        '
        'TB_DataCars
        '
        Me.TB_DataCars.DataMember = "TB_DataCars"
        Me.TB_DataCars.DataSource = Me.DSet_EntryList
        '
        'DSet_EntryList
        '
        Me.DSet_EntryList.DataSetName = "DSet_EntryList"
        Me.DSet_EntryList.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindLB
        '
        Me.BindLB.DataMember = "DataLeaderB"
        Me.BindLB.DataSource = Me.DSet_EntryList
        '
        'TB_DataCarsTA
        '
        Me.TB_DataCarsTA.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ABF_FahrerTA = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TB_DataCarsTA = Me.TB_DataCarsTA
        Me.TableAdapterManager.TB_DataCatTA = Nothing
        Me.TableAdapterManager.TB_DataFahrerTA = Nothing
        Me.TableAdapterManager.TB_DataTeamTA = Nothing
        Me.TableAdapterManager.UpdateOrder = AccServerManagerVX.DSet_EntryListTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.RBut_Filter3)
        Me.GroupBox1.Controls.Add(Me.RBut_Filter2)
        Me.GroupBox1.Controls.Add(Me.RBut_Filter1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Name = "Label1"
        '
        'RBut_Filter3
        '
        resources.ApplyResources(Me.RBut_Filter3, "RBut_Filter3")
        Me.RBut_Filter3.Checked = True
        Me.RBut_Filter3.Name = "RBut_Filter3"
        Me.RBut_Filter3.TabStop = True
        Me.RBut_Filter3.UseVisualStyleBackColor = True
        '
        'RBut_Filter2
        '
        resources.ApplyResources(Me.RBut_Filter2, "RBut_Filter2")
        Me.RBut_Filter2.Name = "RBut_Filter2"
        Me.RBut_Filter2.UseVisualStyleBackColor = True
        '
        'RBut_Filter1
        '
        resources.ApplyResources(Me.RBut_Filter1, "RBut_Filter1")
        Me.RBut_Filter1.Name = "RBut_Filter1"
        Me.RBut_Filter1.UseVisualStyleBackColor = True
        '
        'Cmb_GAuswertung
        '
        resources.ApplyResources(Me.Cmb_GAuswertung, "Cmb_GAuswertung")
        Me.Cmb_GAuswertung.Name = "Cmb_GAuswertung"
        Me.Cmb_GAuswertung.UseVisualStyleBackColor = True
        '
        'DSet_LBErgebnis1
        '
        Me.DSet_LBErgebnis1.DataSetName = "DSet_LBErgebnis"
        Me.DSet_LBErgebnis1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.Cmb_GAuswertung)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Form_Leaderboard
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label_Settingname)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.Grid_LeaderB)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Leaderboard"
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        CType(Me.Grid_LeaderB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_DataCars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSet_EntryList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindLB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DSet_LBErgebnis1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Settingname As Label
    Friend WithEvents Grid_LeaderB As DataGridView
    Friend WithEvents BindLB As BindingSource
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents GroupBox18 As GroupBox
    Friend WithEvents ListBox5 As ListBox
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents ListBox4 As ListBox
    Friend WithEvents RB_RListe_RZeit As RadioButton
    Friend WithEvents RB_RListe_GZeit As RadioButton
    Friend WithEvents DSet_EntryList As DSet_EntryList
    Friend WithEvents TB_DataCarsTA As DSet_EntryListTableAdapters.TB_DataCarsTA
    Friend WithEvents TableAdapterManager As DSet_EntryListTableAdapters.TableAdapterManager
    Friend WithEvents TB_DataCars As BindingSource
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents PlatzDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZeitDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KurzDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LapsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents StartNrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FahrzeugDataGridViewTextBoxColumn As DataGridViewComboBoxColumn
    Friend WithEvents RB_RListe_Hot As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RBut_Filter3 As RadioButton
    Friend WithEvents RBut_Filter2 As RadioButton
    Friend WithEvents RBut_Filter1 As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Cmb_GAuswertung As Button
    Friend WithEvents DSet_LBErgebnis1 As DSet_LBErgebnis
    Friend WithEvents Button1 As Button
    Friend WithEvents GroupBox2 As GroupBox
End Class
End Namespace
