' Leaderboard window that lists the result files of a chosen setting, fills Grid_LeaderB from one
' file or, in hotlap mode, from every file that matches a session filter, and exports the grid as
' an HTML table that is then opened. Most user actions lead back to SettingList, which picks the
' hotlap path or the plain file list, and LBoardListe, which loads and sorts the selected file.
' Both build paths as GlobSettingPfad\setting\results and read the setting name back from
' Label_Settingname, so a setting must be picked in ListBox4 before a file from ListBox5 can load.
' Actions marked "Standard" in GlobLizenzVersion are refused with a message.
Imports System.ComponentModel
Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Toolbar

Namespace AccServerManagerVX
Public Class Form_Leaderboard

    ''' <summary>
    ''' The UI culture has to be set before InitializeComponent so that localized resources load in
    ''' the chosen language; any value other than "DE" or "EN" keeps the thread's current culture.
    ''' </summary>
    Public Sub New()

        Select Case GlobLanguage
            Case "DE"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
            Case "EN"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        End Select
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Fills the TB_DataCars table before the leaderboard folders are listed. A "Standard" licence
    ''' disables GroupBox1 for the whole session.
    ''' </summary>
    Private Sub Form_Leaderboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If GlobLizenzVersion = "Standard" Then
            GroupBox1.Enabled = False
        End If

        Me.TB_DataCarsTA.Fill(Me.DSet_EntryList.TB_DataCars)

        DirlistLBoard()

    End Sub

    ''' <summary>
    ''' Lists only the plain result files, even in hotlap mode, unlike SettingList.
    ''' </summary>
    Private Sub ListBox4_DoubleClick(sender As Object, e As EventArgs) Handles ListBox4.DoubleClick

        If ListBox4.SelectedItem IsNot Nothing Then

            Dim SettingName As String
            Dim SettingPath As String
            SettingName = ListBox4.SelectedItem.ToString
            SettingPath = GlobSettingPfad & "\" & SettingName & "\" & "results"

            Label_Settingname.Text = SettingName

            FileListResults(SettingPath)

        End If

    End Sub
    Private Sub ListBox5_DoubleClick(sender As Object, e As EventArgs) Handles ListBox5.DoubleClick

        If ListBox5.SelectedItem Is Nothing Then

            Cmb_GAuswertung.Enabled = False
            Cmb_GAuswertung.BackColor = Color.Transparent

        End If

    End Sub
    ''' <summary>
    ''' The evaluation button is turned off on every click, because the file it would evaluate is no
    ''' longer the selected one. LBoardListe turns it back on.
    ''' </summary>
    Private Sub ListBox4_MouseUp(sender As Object, e As MouseEventArgs) Handles ListBox4.MouseUp
        Cmb_GAuswertung.Enabled = False
        Cmb_GAuswertung.BackColor = Color.Transparent
        If ListBox4.SelectedItem Is Nothing Then
            Exit Sub
        Else
            SettingList()
        End If

    End Sub
    '''''''''  ListBox5 Setting
    Private Sub ListBox5_MouseUp(sender As Object, e As MouseEventArgs) Handles ListBox5.MouseUp
        LBoardListe()


    End Sub

    ''' <summary>
    ''' Example: with GlobSettingPfad "C:\S" and the item "Race1", the folder is
    ''' "C:\S\Race1\results". That name is also stored in Label_Settingname, which LBoardListe and
    ''' the evaluation button read later.
    ''' </summary>
    Private Sub SettingList()

        If ListBox4.SelectedItem IsNot Nothing Then

            Dim SettingName As String
            Dim SettingPath As String

            SettingName = ListBox4.SelectedItem.ToString
            SettingPath = GlobSettingPfad & "\" & SettingName & "\" & "results"

            Label_Settingname.Text = SettingName

            If RB_RListe_Hot.Checked = True Then
                Start_Auswertung_Hotlap(SettingPath)
            Else
                FileListResults(SettingPath)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Does nothing until an item is selected in ListBox5. In hotlap mode ListBox5_MouseClick makes
    ''' selection impossible, so the grid is then filled only by Start_Auswertung_Hotlap.
    ''' </summary>
    Private Sub LBoardListe()

        If ListBox5.SelectedItem IsNot Nothing Then

            Dim FileNameLeaderBoard As String
            FileNameLeaderBoard = ListBox5.SelectedItem.ToString

            Dim FilePath As String
            FilePath = GlobSettingPfad & "\" & Label_Settingname.Text & "\" & "results" & "\" &
                FileNameLeaderBoard

            LeaderBGridFuellen(FilePath)
            ' Datagrid sortieren nach irgendeiner Spalte - in meinen Beispiel ist es Spalte 1
            If RB_RListe_RZeit.Checked = True Then
                ' The sort runs after the grid is filled, because a sort set beforehand would not
                ' cover the new rows. If neither radio button is checked, the file order is kept.
                Grid_LeaderB.Sort(Grid_LeaderB.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
            ElseIf RB_RListe_GZeit.Checked = True Then
                Grid_LeaderB.Sort(Grid_LeaderB.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            End If

            ' The evaluation button is offered for single result files only, never for the
            ' combined hotlap view.
            If Not RB_RListe_Hot.Checked = True Then
                Cmb_GAuswertung.Enabled = True
                Cmb_GAuswertung.BackColor = Color.FromArgb(179, 210, 182)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Reloads the file list and then the selected file, so the new sort order takes effect without
    ''' a new double-click.
    ''' </summary>
    Private Sub RB_RListe_GZeit_MouseUp(sender As Object, e As MouseEventArgs) Handles RB_RListe_GZeit.MouseUp


        SettingList()

        LBoardListe()

    End Sub

    Private Sub RB_RListe_RZeit_MouseUp(sender As Object, e As MouseEventArgs) Handles RB_RListe_RZeit.MouseUp

        SettingList()

        LBoardListe()
    End Sub
    ''' <summary>
    ''' The output path comes from key Pfad in section Save of HTMLTabelle.ini in GlobPfad. The page
    ''' is written only if that path is set and its folder exists.
    ''' </summary>
    Private Sub TableCreate()

        Dim StrIniHtmlPath As String

        StrIniHtmlPath = GlobPfad & "\HTMLTabelle.ini"

        Dim Pfad As String
        Pfad = INI_ReadValueFromFile("Save", "Pfad", "", StrIniHtmlPath)

        If Pfad = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.pathsavenothing & " " & vbLf &
                            My.Resources.Resources_Lang.htmlsetting, "ACC-ServerManager")
            Exit Sub
        End If

        Dim sSourcepath As String
        Dim sHTML As String = String.Empty, sTableStyle = ""

        sTableStyle = "table.gridtable {margin:0 auto;width:95%;overflow:auto;font-family: helvetica,arial,sans-serif;" & vbLf

        sTableStyle = sTableStyle & "font-size:14px;color:#333333;border-width: 1px;border-color: #666666;border-collapse: collapse;text-align: center}" & vbLf

        sTableStyle = sTableStyle & "table.gridtable th {border-width: 1px;padding: 8px; border-style: solid;border-color: #666666;background-color: #2d74c1; color:#ffffff;}" & vbLf

        sTableStyle = sTableStyle &
            "table.gridtable td {border-width: 1px;padding: 8px;border-style: solid;border-color: #666666;}" & vbLf

        sTableStyle = sTableStyle & "p {margin-left: 40px; font-family: arial}"

        sHTML = "<!DOCTYPE html>" & vbLf & "<html>" & vbLf
        sHTML = sHTML & "<head><meta charset='UTF-8'>" & vbLf
        sHTML = sHTML & "<title>Auswertung</title>" & vbLf
        sHTML = sHTML & "<style>" & vbLf & sTableStyle &
            "</style>" & vbLf
        sHTML = sHTML & "</head>" & vbLf & "<body>" & vbLf
        sHTML = sHTML & "<table class='gridtable'>"
        sHTML = sHTML & "<thead><tr>"
        ' The header uses each column's HeaderText, and the cells use FormattedValue, so the page
        ' shows the grid exactly as it appears on screen.
        For Each col As DataGridViewColumn In Grid_LeaderB.Columns
            sHTML = sHTML & "<th>" & col.HeaderText & "</th>"
        Next
        sHTML = sHTML & vbLf

        sHTML = sHTML & "</tr></thead><tbody>" & vbLf

        For Each row As DataGridViewRow In Grid_LeaderB.Rows
            sHTML = sHTML & "<tr>"
            For Each cell As DataGridViewCell In row.Cells
                Dim CellValue As String = CStr(cell.FormattedValue)
                ' Angle brackets in cell text are turned into entities so the browser does not
                ' read them as tags.
                CellValue = Replace(CellValue, "<", "&lt;")
                CellValue = Replace(CellValue, ">", "&gt;")
                sHTML = sHTML & "<td>" & CellValue & "</td>"
            Next
            sHTML = sHTML & "</tr>" & vbLf
        Next

        sHTML = sHTML & "</tbody></table>" & vbLf
        ' Now is turned into text with the current culture's date format.
        sHTML = sHTML & "<p> Letzte Aktualisierung: " & Now & "</p>"

        sHTML = sHTML & "</body>" & vbLf & "</html>"

        Dim LeaderBoard As New Pfadteile

        sSourcepath = Pfad

        LeaderBoard = PfadZerlegen(sSourcepath)

        If DirAction(LeaderBoard.Ordnerpfad, "exist") = 1 Then

            ' False means the file is overwritten, not appended to. Starting the HTML file opens
            ' it in the program the system links to that file type.
            My.Computer.FileSystem.WriteAllText(sSourcepath, sHTML, False)

            Dim MyBrowser As New ProcessStartInfo

            MyBrowser.WindowStyle = ProcessWindowStyle.Normal
            MyBrowser.FileName = sSourcepath
            Process.Start(MyBrowser)

        Else

            MessageBox.Show(My.Resources.Resources_Lang.Foldernotexist)

        End If

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        If GlobLizenzVersion = "Standard" Then
            MessageBox.Show(My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
            Exit Sub
        End If

        ' In hotlap mode the column at index 4 is removed for the export and put back at the same
        ' index afterwards, so the grid on screen stays as it was.
        Dim LapsColumn As DataGridViewColumn = Nothing
        If RB_RListe_Hot.Checked = True Then
            LapsColumn = Grid_LeaderB.Columns(4)
            Grid_LeaderB.Columns.RemoveAt(4)
        End If

        TableCreate()

        If LapsColumn IsNot Nothing Then
            Grid_LeaderB.Columns.Insert(4, LapsColumn)
        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If GlobLizenzVersion = "Standard" Then
            MessageBox.Show(My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
            Exit Sub
        End If
        Dialog_HTMLTable.ShowDialog()
    End Sub

    ''' <summary>
    ''' A refused "Standard" user is switched back to the GZeit option. Entering hotlap mode selects
    ''' filter 2 ("*_Q*") before the list is rebuilt.
    ''' </summary>
    Private Sub RB_RListe_Hot_MouseUp(sender As Object, e As MouseEventArgs) Handles RB_RListe_Hot.MouseUp

        If GlobLizenzVersion = "Standard" Then
            MessageBox.Show(My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
            RB_RListe_GZeit.Checked = True

            Exit Sub
        End If

        If RB_RListe_Hot.Checked = True Then
            RBut_Filter2.Checked = True
        End If

        SettingList()

    End Sub

    Private Sub Start_Auswertung_Hotlap(ByVal SettingDir As String)

        Dim SettingPath = SettingDir
        Dim Filter As String = Nothing
        ' Select Case True takes the first checked filter button. A pattern like "*_Q*" matches a
        ' name such as "a_Q1", because the wildcards allow any text around "_Q".
        Select Case True
            Case RBut_Filter1.Checked
                Filter = "*_P*"
            Case RBut_Filter2.Checked
                Filter = "*_Q*"
            Case RBut_Filter3.Checked
                Filter = "*_R*"
        End Select

        ' The table and the list are cleared first, so results from the previous filter or setting
        ' are not mixed with the new ones. Each matching file is both listed and added to the grid
        ' before the single final sort.
        DSet_EntryList.Tables("DataLeaderB").Clear()
        ListBox5.Items.Clear()

        For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                SettingPath, FileIO.SearchOption.SearchTopLevelOnly, Filter)

            ListBox5.Items.Add(foundFile)

            HotlapBGridFuellen(foundFile)

        Next

        HotlapDataSort()


    End Sub
    Private Sub RBut_Filter3_MouseUp(sender As Object, e As MouseEventArgs) Handles RBut_Filter3.MouseUp
        SettingList()
    End Sub

    Private Sub RBut_Filter1_MouseUp(sender As Object, e As MouseEventArgs) Handles RBut_Filter1.MouseUp
        SettingList()
    End Sub

    Private Sub RBut_Filter2_MouseUp(sender As Object, e As MouseEventArgs) Handles RBut_Filter2.MouseUp
        SettingList()
    End Sub

    ''' <summary>
    ''' Handles the evaluation button Cmb_GAuswertung, despite its name. If no file is selected, the
    ''' button is switched off again and the user is asked to choose one.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Cmb_GAuswertung.Click

        If GlobLizenzVersion = "Standard" Then
            MessageBox.Show(My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
            Exit Sub
        End If

        If ListBox5.SelectedItem Is Nothing Then

            Cmb_GAuswertung.Enabled = False
            Cmb_GAuswertung.BackColor = Color.Transparent
            MessageBox.Show(My.Resources.Resources_Lang.ChoiceResult, "ACC-ServerManager")
            Exit Sub

        End If

        Frm_Main.StatusLabel1.Text = My.Resources.Resources_Lang.running
        Frm_Main.StatusLabel1.ForeColor = Color.Blue
        ' Refresh forces the status text to repaint before JsonResultRead runs on the UI thread.
        ' Otherwise "running" would never be seen.
        Frm_Main.Refresh()
        Dim LeaderB_Filename As String

        LeaderB_Filename = ListBox5.SelectedItem.ToString

        JsonResultRead(GlobSettingPfad & "\" & Label_Settingname.Text & "\" & "results" & "\" & LeaderB_Filename)

        Frm_Main.StatusLabel1.Text = ""
        Frm_Main.StatusLabel1.ForeColor = Color.Transparent

        Frm_Main.Refresh()
        Form_LBGAuswertung.Show()

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)

        TBErstellen2()

    End Sub

    ''' <summary>
    ''' Opens the evaluation form without reading a file again, so it shows whatever was loaded
    ''' last.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Form_LBGAuswertung.Show()
    End Sub

    Private Sub ListBox5_MouseClick(sender As Object, e As MouseEventArgs) Handles ListBox5.MouseClick

        ' Hotlap mode forbids selection in ListBox5. That keeps LBoardListe from replacing the
        ' combined hotlap grid with a single file.
        If RB_RListe_Hot.Checked = True Then
            ListBox5.SelectionMode = SelectionMode.None
        Else
            ListBox5.SelectionMode = SelectionMode.One
        End If

    End Sub

    ''' <summary>
    ''' Unlike the MouseUp handler, this also runs when the option is unchecked in code, so the
    ''' evaluation button is disabled whenever hotlap mode begins.
    ''' </summary>
    Private Sub RB_RListe_Hot_CheckedChanged(sender As Object, e As EventArgs) Handles RB_RListe_Hot.CheckedChanged

        If RB_RListe_Hot.Checked = True Then
            Cmb_GAuswertung.Enabled = False
            Cmb_GAuswertung.BackColor = Color.Transparent

        End If

    End Sub

End Class
End Namespace
