Namespace AccServerManagerV4
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Datenbank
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Datenbank))
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.List_Backup = New System.Windows.Forms.ListBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Cmb_DatenBackup = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_SupportKey = New System.Windows.Forms.TextBox()
        Me.Cmb_TrackUpD = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Cmb_NationUpD = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Cmb_CarUpD = New System.Windows.Forms.Button()
        Me.Cmb_CupsUpD = New System.Windows.Forms.Button()
        Me.Cmb_KategorieUpD = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cmb_DBFileDelete = New System.Windows.Forms.Button()
        Me.Cmb_DBFileResave = New System.Windows.Forms.Button()
        Me.Cmb_DBFileSave = New System.Windows.Forms.Button()
        Me.List_DBBackupFiles = New System.Windows.Forms.ListBox()
        Me.Cmb_DBService = New System.Windows.Forms.Button()
        Me.Cmb_DBTest = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RTF_Box1 = New System.Windows.Forms.RichTextBox()
        Me.Cmb_TBFieldsValid = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Cmb_DBRelease = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Lab_DBNeuInfo = New System.Windows.Forms.Label()
        Me.Lab_DBNeu = New System.Windows.Forms.Label()
        Me.Lab_DBAktuell = New System.Windows.Forms.Label()
        Me.Lab_DBN = New System.Windows.Forms.Label()
        Me.Lab_DBA = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DSet_Backup = New AccServerManagerV4.DSet_Backup()
        Me.txt_BName = New System.Windows.Forms.TextBox()
        Me.txt_B64Code = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Lab_Image = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.DSet_LBErgebnis = New AccServerManagerV4.DSet_LBErgebnis()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DSet_Backup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DSet_LBErgebnis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Button2)
        Me.GroupBox5.Controls.Add(Me.List_Backup)
        Me.GroupBox5.Controls.Add(Me.Button7)
        Me.GroupBox5.Controls.Add(Me.Cmb_DatenBackup)
        Me.GroupBox5.Controls.Add(Me.Label9)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'List_Backup
        '
        Me.List_Backup.FormattingEnabled = True
        resources.ApplyResources(Me.List_Backup, "List_Backup")
        Me.List_Backup.Name = "List_Backup"
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Cmb_DatenBackup
        '
        resources.ApplyResources(Me.Cmb_DatenBackup, "Cmb_DatenBackup")
        Me.Cmb_DatenBackup.Name = "Cmb_DatenBackup"
        Me.Cmb_DatenBackup.UseVisualStyleBackColor = True
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label9.Name = "Label9"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button10)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.txt_SupportKey)
        Me.GroupBox4.Controls.Add(Me.Cmb_TrackUpD)
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Cmb_NationUpD)
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.Cmb_CarUpD)
        Me.GroupBox4.Controls.Add(Me.Cmb_CupsUpD)
        Me.GroupBox4.Controls.Add(Me.Cmb_KategorieUpD)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Button10
        '
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'txt_SupportKey
        '
        resources.ApplyResources(Me.txt_SupportKey, "txt_SupportKey")
        Me.txt_SupportKey.Name = "txt_SupportKey"
        '
        'Cmb_TrackUpD
        '
        resources.ApplyResources(Me.Cmb_TrackUpD, "Cmb_TrackUpD")
        Me.Cmb_TrackUpD.Name = "Cmb_TrackUpD"
        Me.Cmb_TrackUpD.UseVisualStyleBackColor = True
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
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
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Cmb_NationUpD
        '
        resources.ApplyResources(Me.Cmb_NationUpD, "Cmb_NationUpD")
        Me.Cmb_NationUpD.Name = "Cmb_NationUpD"
        Me.Cmb_NationUpD.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Cmb_CarUpD
        '
        resources.ApplyResources(Me.Cmb_CarUpD, "Cmb_CarUpD")
        Me.Cmb_CarUpD.Name = "Cmb_CarUpD"
        Me.Cmb_CarUpD.UseVisualStyleBackColor = True
        '
        'Cmb_CupsUpD
        '
        resources.ApplyResources(Me.Cmb_CupsUpD, "Cmb_CupsUpD")
        Me.Cmb_CupsUpD.Name = "Cmb_CupsUpD"
        Me.Cmb_CupsUpD.UseVisualStyleBackColor = True
        '
        'Cmb_KategorieUpD
        '
        resources.ApplyResources(Me.Cmb_KategorieUpD, "Cmb_KategorieUpD")
        Me.Cmb_KategorieUpD.Name = "Cmb_KategorieUpD"
        Me.Cmb_KategorieUpD.UseVisualStyleBackColor = True
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Cmb_DBFileDelete)
        Me.GroupBox2.Controls.Add(Me.Cmb_DBFileResave)
        Me.GroupBox2.Controls.Add(Me.Cmb_DBFileSave)
        Me.GroupBox2.Controls.Add(Me.List_DBBackupFiles)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Name = "Label2"
        '
        'Cmb_DBFileDelete
        '
        resources.ApplyResources(Me.Cmb_DBFileDelete, "Cmb_DBFileDelete")
        Me.Cmb_DBFileDelete.Name = "Cmb_DBFileDelete"
        Me.Cmb_DBFileDelete.UseVisualStyleBackColor = True
        '
        'Cmb_DBFileResave
        '
        Me.Cmb_DBFileResave.BackColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
        resources.ApplyResources(Me.Cmb_DBFileResave, "Cmb_DBFileResave")
        Me.Cmb_DBFileResave.Name = "Cmb_DBFileResave"
        Me.Cmb_DBFileResave.UseVisualStyleBackColor = False
        '
        'Cmb_DBFileSave
        '
        Me.Cmb_DBFileSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
        resources.ApplyResources(Me.Cmb_DBFileSave, "Cmb_DBFileSave")
        Me.Cmb_DBFileSave.Name = "Cmb_DBFileSave"
        Me.Cmb_DBFileSave.UseVisualStyleBackColor = False
        '
        'List_DBBackupFiles
        '
        Me.List_DBBackupFiles.FormattingEnabled = True
        resources.ApplyResources(Me.List_DBBackupFiles, "List_DBBackupFiles")
        Me.List_DBBackupFiles.Name = "List_DBBackupFiles"
        '
        'Cmb_DBService
        '
        resources.ApplyResources(Me.Cmb_DBService, "Cmb_DBService")
        Me.Cmb_DBService.Name = "Cmb_DBService"
        Me.Cmb_DBService.UseVisualStyleBackColor = True
        '
        'Cmb_DBTest
        '
        resources.ApplyResources(Me.Cmb_DBTest, "Cmb_DBTest")
        Me.Cmb_DBTest.Name = "Cmb_DBTest"
        Me.Cmb_DBTest.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RTF_Box1)
        Me.GroupBox1.Controls.Add(Me.Cmb_TBFieldsValid)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Cmb_DBService)
        Me.GroupBox1.Controls.Add(Me.Cmb_DBTest)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'RTF_Box1
        '
        Me.RTF_Box1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RTF_Box1, "RTF_Box1")
        Me.RTF_Box1.Name = "RTF_Box1"
        '
        'Cmb_TBFieldsValid
        '
        resources.ApplyResources(Me.Cmb_TBFieldsValid, "Cmb_TBFieldsValid")
        Me.Cmb_TBFieldsValid.Name = "Cmb_TBFieldsValid"
        Me.Cmb_TBFieldsValid.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Name = "Label3"
        '
        'Cmb_DBRelease
        '
        Me.Cmb_DBRelease.BackColor = System.Drawing.Color.Salmon
        resources.ApplyResources(Me.Cmb_DBRelease, "Cmb_DBRelease")
        Me.Cmb_DBRelease.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmb_DBRelease.Name = "Cmb_DBRelease"
        Me.Cmb_DBRelease.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Lab_DBNeuInfo)
        Me.GroupBox3.Controls.Add(Me.Lab_DBNeu)
        Me.GroupBox3.Controls.Add(Me.Lab_DBAktuell)
        Me.GroupBox3.Controls.Add(Me.Lab_DBN)
        Me.GroupBox3.Controls.Add(Me.Lab_DBA)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Cmb_DBRelease)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Lab_DBNeuInfo
        '
        resources.ApplyResources(Me.Lab_DBNeuInfo, "Lab_DBNeuInfo")
        Me.Lab_DBNeuInfo.ForeColor = System.Drawing.Color.Red
        Me.Lab_DBNeuInfo.Name = "Lab_DBNeuInfo"
        '
        'Lab_DBNeu
        '
        resources.ApplyResources(Me.Lab_DBNeu, "Lab_DBNeu")
        Me.Lab_DBNeu.Name = "Lab_DBNeu"
        '
        'Lab_DBAktuell
        '
        resources.ApplyResources(Me.Lab_DBAktuell, "Lab_DBAktuell")
        Me.Lab_DBAktuell.Name = "Lab_DBAktuell"
        '
        'Lab_DBN
        '
        resources.ApplyResources(Me.Lab_DBN, "Lab_DBN")
        Me.Lab_DBN.Name = "Lab_DBN"
        '
        'Lab_DBA
        '
        resources.ApplyResources(Me.Lab_DBA, "Lab_DBA")
        Me.Lab_DBA.Name = "Lab_DBA"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Name = "Label4"
        '
        'DSet_Backup
        '
        Me.DSet_Backup.DataSetName = "DSet_Backup"
        Me.DSet_Backup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txt_BName
        '
        resources.ApplyResources(Me.txt_BName, "txt_BName")
        Me.txt_BName.Name = "txt_BName"
        '
        'txt_B64Code
        '
        resources.ApplyResources(Me.txt_B64Code, "txt_B64Code")
        Me.txt_B64Code.Name = "txt_B64Code"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Button8
        '
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Lab_Image
        '
        resources.ApplyResources(Me.Lab_Image, "Lab_Image")
        Me.Lab_Image.BackColor = System.Drawing.SystemColors.Control
        Me.Lab_Image.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_Image.Name = "Lab_Image"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.PictureBox1)
        Me.GroupBox6.Controls.Add(Me.Lab_Image)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'DSet_LBErgebnis
        '
        Me.DSet_LBErgebnis.DataSetName = "DSet_LBErgebnis"
        Me.DSet_LBErgebnis.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button9
        '
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Form_Datenbank
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.txt_B64Code)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.txt_BName)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Name = "Form_Datenbank"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DSet_Backup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.DSet_LBErgebnis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents List_Backup As ListBox
    Friend WithEvents Button7 As Button
    Friend WithEvents Cmb_DatenBackup As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Cmb_TrackUpD As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents Cmb_NationUpD As Button
    Friend WithEvents Cmb_CarUpD As Button
    Friend WithEvents Cmb_CupsUpD As Button
    Friend WithEvents Cmb_KategorieUpD As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents DSet_Backup As DSet_Backup
    Friend WithEvents Button1 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents List_DBBackupFiles As ListBox
    Friend WithEvents Cmb_DBFileSave As Button
    Friend WithEvents Cmb_DBFileResave As Button
    Friend WithEvents Cmb_DBFileDelete As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Cmb_DBService As Button
    Friend WithEvents Cmb_DBTest As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Cmb_TBFieldsValid As Button
    Friend WithEvents RTF_Box1 As RichTextBox
    Friend WithEvents Cmb_DBRelease As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txt_SupportKey As TextBox
    Friend WithEvents Lab_DBN As Label
    Friend WithEvents Lab_DBA As Label
    Friend WithEvents Lab_DBNeuInfo As Label
    Friend WithEvents Lab_DBNeu As Label
    Friend WithEvents Lab_DBAktuell As Label
    Friend WithEvents txt_BName As TextBox
    Friend WithEvents txt_B64Code As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button8 As Button
    Friend WithEvents Lab_Image As Label
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents DSet_LBErgebnis As DSet_LBErgebnis
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
End Class
End Namespace
