Namespace AccServerManagerV4
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Info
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Info))
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.RichTB_Version = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Cmd_UpdateStart = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label_DBVersion = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lab_Serial = New System.Windows.Forms.Label()
        Me.Label_DatumUpdate = New System.Windows.Forms.Label()
        Me.Lab_Lizenz = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label_neueVarsion = New System.Windows.Forms.Label()
        Me.Label_aktuelleVersion = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Cmd_UpdateTest = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Cmb_Gift = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Lab_AppVersion = New System.Windows.Forms.Label()
        Me.Lab_UpdateExpire = New System.Windows.Forms.Label()
        Me.Lab_TrialExpire = New System.Windows.Forms.Label()
        Me.Lab_Support_21 = New System.Windows.Forms.Label()
        Me.Lab_Support_11 = New System.Windows.Forms.Label()
        Me.Lab_TrialAktiv = New System.Windows.Forms.Label()
        Me.Lab_Updatesaktiv = New System.Windows.Forms.Label()
        Me.Lab_Support_20 = New System.Windows.Forms.Label()
        Me.Lab_Support_10 = New System.Windows.Forms.Label()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox13
        '
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox13.Controls.Add(Me.RichTB_Version)
        Me.GroupBox13.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'RichTB_Version
        '
        resources.ApplyResources(Me.RichTB_Version, "RichTB_Version")
        Me.RichTB_Version.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTB_Version.Name = "RichTB_Version"
        '
        'RichTextBox2
        '
        resources.ApplyResources(Me.RichTextBox2, "RichTextBox2")
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.DetectUrls = False
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.ShortcutsEnabled = False
        '
        'Cmd_UpdateStart
        '
        resources.ApplyResources(Me.Cmd_UpdateStart, "Cmd_UpdateStart")
        Me.Cmd_UpdateStart.Name = "Cmd_UpdateStart"
        Me.Cmd_UpdateStart.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox12.Controls.Add(Me.Label_DBVersion)
        Me.GroupBox12.Controls.Add(Me.Label1)
        Me.GroupBox12.Controls.Add(Me.Lab_Serial)
        Me.GroupBox12.Controls.Add(Me.Label_DatumUpdate)
        Me.GroupBox12.Controls.Add(Me.Lab_Lizenz)
        Me.GroupBox12.Controls.Add(Me.Label53)
        Me.GroupBox12.Controls.Add(Me.Label3)
        Me.GroupBox12.Controls.Add(Me.Label52)
        Me.GroupBox12.Controls.Add(Me.Label_neueVarsion)
        Me.GroupBox12.Controls.Add(Me.Label_aktuelleVersion)
        Me.GroupBox12.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'Label_DBVersion
        '
        resources.ApplyResources(Me.Label_DBVersion, "Label_DBVersion")
        Me.Label_DBVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_DBVersion.Name = "Label_DBVersion"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Name = "Label1"
        '
        'Lab_Serial
        '
        resources.ApplyResources(Me.Lab_Serial, "Lab_Serial")
        Me.Lab_Serial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lab_Serial.Name = "Lab_Serial"
        '
        'Label_DatumUpdate
        '
        resources.ApplyResources(Me.Label_DatumUpdate, "Label_DatumUpdate")
        Me.Label_DatumUpdate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_DatumUpdate.Name = "Label_DatumUpdate"
        '
        'Lab_Lizenz
        '
        resources.ApplyResources(Me.Lab_Lizenz, "Lab_Lizenz")
        Me.Lab_Lizenz.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lab_Lizenz.Name = "Lab_Lizenz"
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label53.Name = "Label53"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Name = "Label3"
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label52.Name = "Label52"
        '
        'Label_neueVarsion
        '
        resources.ApplyResources(Me.Label_neueVarsion, "Label_neueVarsion")
        Me.Label_neueVarsion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_neueVarsion.Name = "Label_neueVarsion"
        '
        'Label_aktuelleVersion
        '
        resources.ApplyResources(Me.Label_aktuelleVersion, "Label_aktuelleVersion")
        Me.Label_aktuelleVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_aktuelleVersion.Name = "Label_aktuelleVersion"
        '
        'GroupBox10
        '
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox10.Controls.Add(Me.RichTextBox1)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'RichTextBox1
        '
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.DetectUrls = False
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ShortcutsEnabled = False
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Cmd_UpdateTest
        '
        resources.ApplyResources(Me.Cmd_UpdateTest, "Cmd_UpdateTest")
        Me.Cmd_UpdateTest.Name = "Cmd_UpdateTest"
        Me.Cmd_UpdateTest.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.RichTextBox2)
        Me.GroupBox1.Controls.Add(Me.Cmb_Gift)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Cmb_Gift
        '
        resources.ApplyResources(Me.Cmb_Gift, "Cmb_Gift")
        Me.Cmb_Gift.BackColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.Cmb_Gift.Name = "Cmb_Gift"
        Me.Cmb_Gift.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox2.Controls.Add(Me.Lab_AppVersion)
        Me.GroupBox2.Controls.Add(Me.Lab_UpdateExpire)
        Me.GroupBox2.Controls.Add(Me.Lab_TrialExpire)
        Me.GroupBox2.Controls.Add(Me.Lab_Support_21)
        Me.GroupBox2.Controls.Add(Me.Lab_Support_11)
        Me.GroupBox2.Controls.Add(Me.Lab_TrialAktiv)
        Me.GroupBox2.Controls.Add(Me.Lab_Updatesaktiv)
        Me.GroupBox2.Controls.Add(Me.Lab_Support_20)
        Me.GroupBox2.Controls.Add(Me.Lab_Support_10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Lab_AppVersion
        '
        resources.ApplyResources(Me.Lab_AppVersion, "Lab_AppVersion")
        Me.Lab_AppVersion.BackColor = System.Drawing.Color.Transparent
        Me.Lab_AppVersion.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lab_AppVersion.Name = "Lab_AppVersion"
        '
        'Lab_UpdateExpire
        '
        resources.ApplyResources(Me.Lab_UpdateExpire, "Lab_UpdateExpire")
        Me.Lab_UpdateExpire.Name = "Lab_UpdateExpire"
        '
        'Lab_TrialExpire
        '
        resources.ApplyResources(Me.Lab_TrialExpire, "Lab_TrialExpire")
        Me.Lab_TrialExpire.Name = "Lab_TrialExpire"
        '
        'Lab_Support_21
        '
        resources.ApplyResources(Me.Lab_Support_21, "Lab_Support_21")
        Me.Lab_Support_21.Name = "Lab_Support_21"
        '
        'Lab_Support_11
        '
        resources.ApplyResources(Me.Lab_Support_11, "Lab_Support_11")
        Me.Lab_Support_11.Name = "Lab_Support_11"
        '
        'Lab_TrialAktiv
        '
        resources.ApplyResources(Me.Lab_TrialAktiv, "Lab_TrialAktiv")
        Me.Lab_TrialAktiv.Name = "Lab_TrialAktiv"
        '
        'Lab_Updatesaktiv
        '
        resources.ApplyResources(Me.Lab_Updatesaktiv, "Lab_Updatesaktiv")
        Me.Lab_Updatesaktiv.Name = "Lab_Updatesaktiv"
        '
        'Lab_Support_20
        '
        resources.ApplyResources(Me.Lab_Support_20, "Lab_Support_20")
        Me.Lab_Support_20.Name = "Lab_Support_20"
        '
        'Lab_Support_10
        '
        resources.ApplyResources(Me.Lab_Support_10, "Lab_Support_10")
        Me.Lab_Support_10.Name = "Lab_Support_10"
        '
        'Form_Info
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.Cmd_UpdateStart)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.Cmd_UpdateTest)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Info"
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox13 As Windows.Forms.GroupBox
    Friend WithEvents RichTB_Version As Windows.Forms.RichTextBox
    Friend WithEvents Cmd_UpdateStart As Windows.Forms.Button
    Friend WithEvents GroupBox12 As Windows.Forms.GroupBox
    Friend WithEvents Label_DatumUpdate As Windows.Forms.Label
    Friend WithEvents Label53 As Windows.Forms.Label
    Friend WithEvents Label52 As Windows.Forms.Label
    Friend WithEvents Label_neueVarsion As Windows.Forms.Label
    Friend WithEvents Label_aktuelleVersion As Windows.Forms.Label
    Friend WithEvents GroupBox10 As Windows.Forms.GroupBox
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents RichTextBox2 As Windows.Forms.RichTextBox
    Friend WithEvents Cmd_UpdateTest As Windows.Forms.Button
    Friend WithEvents Lab_Serial As Windows.Forms.Label
    Friend WithEvents Lab_Lizenz As Windows.Forms.Label
    Friend WithEvents GroupBox1 As Windows.Forms.GroupBox
    Friend WithEvents Button1 As Windows.Forms.Button
    Friend WithEvents RichTextBox1 As Windows.Forms.RichTextBox
    Friend WithEvents Cmb_Gift As Windows.Forms.Button
    Friend WithEvents GroupBox2 As Windows.Forms.GroupBox
    Friend WithEvents Lab_Support_21 As Windows.Forms.Label
    Friend WithEvents Lab_Support_11 As Windows.Forms.Label
    Friend WithEvents Lab_TrialAktiv As Windows.Forms.Label
    Friend WithEvents Lab_Updatesaktiv As Windows.Forms.Label
    Friend WithEvents Lab_Support_20 As Windows.Forms.Label
    Friend WithEvents Lab_Support_10 As Windows.Forms.Label
    Friend WithEvents Lab_UpdateExpire As Windows.Forms.Label
    Friend WithEvents Lab_TrialExpire As Windows.Forms.Label
    Friend WithEvents Lab_AppVersion As Windows.Forms.Label
    Friend WithEvents Label_DBVersion As Windows.Forms.Label
    Friend WithEvents Label1 As Windows.Forms.Label
End Class
End Namespace
