' Lets the user pick the folder and file name for an HTML table and keeps the combined path in
' HTMLTabelle.ini under GlobalV.GlobPfad. On load, the stored path is split back into folder and
' file name for the two text boxes. On OK, the path is rebuilt, given an .html extension if
' needed, saved, and the dialog closes with OK. Cancel closes without writing anything.
Imports System.Globalization
Imports System.Threading
Namespace AccServerManagerVX
Public Class Dialog_HTMLTable
    ''' <summary>
    ''' Dialog_HTMLTable - Einstellungen für den Speicherort der HTML Tabelle
    ''' </summary>
    Public Sub New()

        ' Lokalisierung
        Select Case GlobalV.GlobLanguage
            ' The UI culture is set before InitializeComponent so the designer's resources load in
            ' the chosen language; any other language value keeps the current culture.
            Case "DE"
                Dim culture = New CultureInfo("de")
                Thread.CurrentThread.CurrentUICulture = culture
            Case "EN"
                Dim culture = New CultureInfo("en")
                Thread.CurrentThread.CurrentUICulture = culture
        End Select

        ' Dieser Aufruf ist für Designer erforderlich.
        InitializeComponent()

    End Sub

    Private Sub Dialog_HTMLTable_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Einstellungen auslesen - wie zuletzt gespeichert
        Call HTMLIniLoad()

    End Sub

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click

        'Einstellungen speichern
        Call HTMLIniSave()

        ' The caller's ShowDialog then returns OK, which only happens after the settings are
        ' written.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub Cmd_Dir_Click(sender As System.Object, e As System.EventArgs) Handles Cmd_Dir.Click
        'Speicherpfad auswählen
        Dim pvrDlg As New System.Windows.Forms.FolderBrowserDialog

        ' Only a confirmed selection replaces the folder; cancelling the browser keeps the
        ' previous text.
        If pvrDlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Txt_Speicherpfad.Text = pvrDlg.SelectedPath
        End If
    End Sub

    Private Sub HTMLIniSave()

        Dim Speicherpfad As String = GlobalV.GlobPfad & "\HTMLTabelle.ini"
        Dim Erweiterung As String
        Dim DateinameOhneErweiterung As String
        Dim Pfad As String = Txt_Speicherpfad.Text & "\" & Txt_HTMLDateiname.Text
        Dim teile As Pfadteile = New Pfadteile

        'Pfad zerlegen
        teile = PfadZerlegen(Pfad)
        Erweiterung = teile.Erweiterung
        DateinameOhneErweiterung = teile.DateinameOhneErweiterung
        'Erweiterung überprüfen oder neu anlegen - nur html erlaubt

        If Erweiterung <> "html" Then
            Pfad = Txt_Speicherpfad.Text & "\" & DateinameOhneErweiterung & ".html"
        End If

        InI.INI_WriteValueToFile("Save", "Pfad", Pfad, Speicherpfad)


    End Sub

    Private Sub HTMLIniLoad()
        Dim Speicherpfad As String = GlobalV.GlobPfad & "\HTMLTabelle.ini"

        ' If the key is missing, the empty default is split, so both text boxes get whatever parts
        ' PfadZerlegen returns for "".
        Dim Pfad As String = InI.INI_ReadValueFromFile("Save", "Pfad", "", Speicherpfad)
        Dim teile As Pfadteile = New Pfadteile
        Dim Ordnerpfad As String
        Dim DateinameMitErweiterung As String

        teile = PfadZerlegen(Pfad)
        Ordnerpfad = teile.Ordnerpfad
        DateinameMitErweiterung = teile.DateinameMitErweiterung

        Txt_Speicherpfad.Text = Ordnerpfad
        Txt_HTMLDateiname.Text = DateinameMitErweiterung

    End Sub

End Class
End Namespace
