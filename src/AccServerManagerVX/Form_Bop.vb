' Edits balance-of-performance data in a form whose data sources are filled from table adapters on
' load: named BoP lists (ACCBopListen) and their per-track entries (ACCBopLaws), filtered to the
' list chosen in comb_bopList through RefreshBop. Each of the two groups has its own
' New/Edit/Save/Cancel/Delete buttons, which toggle between a locked browse state and an editable
' state. Saves and deletes call Validate, EndEdit, then the adapter's Update, so pending control
' edits reach the database. The form also creates and deletes JSON list files in the Boplisten
' folder under GlobPfad and refreshes ListBox3 after each change.
Imports System.IO

Namespace AccServerManagerVX
Public Class Form_Bop

    ''' <summary>
    ''' The UI culture is set before InitializeComponent so that localized resources load in the
    ''' chosen language; any GlobLanguage value other than "DE" or "EN" leaves the thread's current
    ''' culture in place.
    ''' </summary>
    Public Sub New()
        '************************************
        'Sprache der Form festlegen
        '************************************
        Select Case GlobalV.GlobLanguage
            Case "DE"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Case "EN"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
        End Select
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Fills all four tables before RefreshBop runs, because its filter and record count read the
    ''' ACCBopLaws source. Both edit groups start locked: only New and Edit are enabled.
    ''' </summary>
    Private Sub Form_Bop_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.ACCTracksTA.Fill(Me.DSet_Bop.ACCTracks)

        Me.DataCarsTA.Fill(Me.DSet_Bop.DataCars)

        Me.ACCBopLawsTA.Fill(DSet_Bop.ACCBopLaws)
        Me.ACCBopListenTA.Fill(DSet_Bop.ACCBopListen)
        DataCars.Sort = "ID ASC"
        DirListBopListNew(ListBox3)


        Comb_BopTrack.Enabled = False
        Comb_BopCar.Enabled = False
        Txt_BopBalast.ReadOnly = True
        Txt_BopRestrictor.ReadOnly = True

        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False

        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False
        Txt_BopName.ReadOnly = True
        Txt_BopBeschreibung.ReadOnly = True

        Dim EId As Integer

        ' If no list is selected, SelectedValue is Nothing and converts to 0, so the filter
        ' becomes "ID_BopListe =0".
        EId = comb_bopList.SelectedValue
        RefreshBop(EId)

        If GlobToolTipSet = True Then
            ToolTip1.Active = True
        Else
            ToolTip1.Active = False
        End If

    End Sub


    ''' <summary>
    ''' Select Case True takes the first checked radio button and filters the track source by
    ''' season; RButton_S0 clears the filter so all seasons show.
    ''' </summary>
    Private Sub FillBopTrack()
        Select Case True
            Case RButton_S0.Checked
                ACCTracks.Filter = ""
            Case RButton_S1.Checked
                ACCTracks.Filter = "Saisson = 2018"

            Case RButton_S2.Checked
                ACCTracks.Filter = "Saisson = 2019"

        End Select
    End Sub
    ''' <summary>
    ''' Replaces the track combo's items with a fixed 2018 list and selects the first entry; the
    ''' 2019 variant below does the same with its own names.
    ''' </summary>
    Private Sub FillBopTrack_2018()
        Comb_BopTrack.Items.Clear()
        Comb_BopTrack.Items.AddRange(New String() {"Nürburgring", "Misano", "Paul Ricard", "Hungaroring", "Zolder", "Monza", "Spa", "Silverstone", "Brands Hatch", "Barcelona", "Zandvoort"})
        Comb_BopTrack.SelectedIndex = 0
    End Sub
    Private Sub FillBopTrack_2019()
        Comb_BopTrack.Items.Clear()
        Comb_BopTrack.Items.AddRange(New String() {"Nürburgring 2019", "Misano 2019", "Paul Ricard 2019", "Hungaroring 2019", "Zolder 2019", "Monza 2019", "Spa 2019", "Silverstone 2019", "Brands Hatch 2019", "Barcelona 2019", "Zandvoort 2019", "Kyalami 2019", "Mount Panorama 2019", "Suzuka 2019", "Laguna Seca 2019"})
        Comb_BopTrack.SelectedIndex = 0
    End Sub

    Private Sub RButton_S1_CheckedChanged(sender As Object, e As EventArgs) Handles RButton_S1.CheckedChanged
        FillBopTrack()
    End Sub

    Private Sub RButton_S2_CheckedChanged(sender As Object, e As EventArgs) Handles RButton_S2.CheckedChanged
        FillBopTrack()
    End Sub

    ''' <summary>
    ''' Starts a new list record. The name and description boxes unlock, New and Edit are disabled,
    ''' and Save, Cancel and Delete are enabled until one of them returns to browse state.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        'Button Neu <<
        ACCBopListen.AddNew()
        ACCBopListen.Position = ACCBopListen.Count - 1   ' Mono's AddNew leaves the position on the old row
        Txt_BopName.ReadOnly = False
        Txt_BopBeschreibung.ReadOnly = False
        Button14.Enabled = False
        Button15.Enabled = False
        Button16.Enabled = True
        Button17.Enabled = True
        Button18.Enabled = True
    End Sub

    ''' <summary>
    ''' Fill reloads the table, which can move the current position, so the position from before the
    ''' save is stored in take and restored afterwards.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        'Button Save <<
        Dim take As Integer

        take = ACCBopListen.Position
        Validate()
        ACCBopListen.EndEdit()
        ACCBopListenTA.Update(DSet_Bop.ACCBopListen)
        ACCBopListenTA.Fill(DSet_Bop.ACCBopListen)
        ACCBopListen.Position = take
        Txt_BopName.ReadOnly = True
        Txt_BopBeschreibung.ReadOnly = True
        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False

    End Sub



    ''' <summary>
    ''' For a row added by Button14, BindingSource.CancelEdit drops the pending new row; for an
    ''' existing row it discards the uncommitted field changes.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        'Button abbrechen <<
        ACCBopListen.CancelEdit()

        Txt_BopName.ReadOnly = True
        Txt_BopBeschreibung.ReadOnly = True
        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False

    End Sub

    ''' <summary>
    ''' Deletion of a list is blocked while TestBoPVorhanden returns a non-zero value for the
    ''' current list's ID; Nothing for an Integer is 0, so only a zero result leads on to the Yes/No
    ''' prompt.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Dim EintragID As Integer
        EintragID = TestBoPVorhanden(CType(CType(ACCBopListen.Current, DataRowView).Row, DSet_Bop.ACCBopListenRow).ID)

        If EintragID <> Nothing Then
            ' The value returned by TestBoPVorhanden appears in parentheses in the message.
            MessageBox.Show(My.Resources.Resources_Lang.deletebop1 & " " & My.Resources.Resources_Lang.deletebop2 & " (" & EintragID & ")." & vbLf & My.Resources.Resources_Lang.deletebop3)
            Txt_BopName.ReadOnly = True
            Txt_BopBeschreibung.ReadOnly = True
            Button14.Enabled = True
            Button15.Enabled = True
            Button16.Enabled = False
            Button17.Enabled = False
            Button18.Enabled = False

        Else

            Select Case (MessageBox.Show(My.Resources.Resources_Lang.deletebop4, "ACC ServerManager", MessageBoxButtons.YesNo))
                Case DialogResult.Yes
                    ' EndEdit commits any pending edit first, so RemoveCurrent removes the
                    ' committed row and Update sends the delete to the database before Fill
                    ' reloads the table.
                    ACCBopListen.EndEdit()
                    ACCBopListen.RemoveCurrent()
                    ACCBopListenTA.Update(DSet_Bop.ACCBopListen)
                    ACCBopListenTA.Fill(DSet_Bop.ACCBopListen)
                Case DialogResult.No
                    Txt_BopName.ReadOnly = True
                    Txt_BopBeschreibung.ReadOnly = True
                    Button14.Enabled = True
                    Button15.Enabled = True
                    Button16.Enabled = False
                    Button17.Enabled = False
                    Button18.Enabled = False
                Case Else
            End Select
            Txt_BopName.ReadOnly = True
            Txt_BopBeschreibung.ReadOnly = True
            Button14.Enabled = True
            Button15.Enabled = True
            Button16.Enabled = False
            Button17.Enabled = False
            Button18.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Edits the current list record in place, with no new row, and uses the same button state as
    ''' Button14.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Txt_BopName.ReadOnly = False
        Txt_BopBeschreibung.ReadOnly = False
        Button14.Enabled = False
        Button15.Enabled = False
        Button16.Enabled = True
        Button17.Enabled = True
        Button18.Enabled = True
    End Sub

    ''' <summary>
    ''' Buttons 1 to 4 move through the list records; since the form's controls are bound to
    ''' ACCBopListen, moving the position changes which record they show.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ACCBopListen.MoveFirst()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ACCBopListen.MovePrevious()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ACCBopListen.MoveNext()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ACCBopListen.MoveLast()
    End Sub

    ''' <summary>
    ''' Buttons 10 to 13 move through the entries; they only reach rows that pass the current
    ''' ID_BopListe filter.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ACCBopLaws.MoveFirst()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ACCBopLaws.MovePrevious()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ACCBopLaws.MoveNext()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ACCBopLaws.MoveLast()
    End Sub

    ''' <summary>
    ''' Unlocks the current entry for editing without adding a row; Button5 does the same but first
    ''' appends a new row.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Comb_BopTrack.Enabled = True
        Comb_BopCar.Enabled = True
        Txt_BopBalast.ReadOnly = False
        Txt_BopRestrictor.ReadOnly = False
        Button5.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = True
        Button8.Enabled = True
        Button9.Enabled = True
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Comb_BopTrack.Enabled = True
        Comb_BopCar.Enabled = True
        Txt_BopBalast.ReadOnly = False
        Txt_BopRestrictor.ReadOnly = False
        Button5.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = True
        Button8.Enabled = True
        Button9.Enabled = True
        ACCBopLaws.AddNew()
        ACCBopLaws.Position = ACCBopLaws.Count - 1   ' Mono's AddNew leaves the position on the old row
    End Sub

    ''' <summary>
    ''' Saves an entry. Both fields empty is rejected; one empty field becomes 0, then both must
    ''' parse as Integer. The KeyPress filters let space and minus through anywhere, so text such as
    ''' "1 2" or "5-" is caught here.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        Dim EBopBalast As String
        Dim EBopRestrictor As String
        Dim EBopTrack As String


        EBopBalast = Txt_BopBalast.Text
        EBopRestrictor = Txt_BopRestrictor.Text

        If EBopBalast = "" And EBopRestrictor = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.bop1, "ACC-ServerManager")
            Exit Sub
        End If

        If EBopRestrictor = "" Then
            Txt_BopRestrictor.Text = 0
        End If

        If EBopBalast = "" Then
            Txt_BopBalast.Text = 0
        End If

        If Not Integer.TryParse(Txt_BopRestrictor.Text, Nothing) OrElse Not Integer.TryParse(Txt_BopBalast.Text, Nothing) Then
            MessageBox.Show(My.Resources.Resources_Lang.bop1, "ACC-ServerManager")
            Exit Sub
        End If


        ' Values are clamped to the range -100 to 100, for example 150 becomes 100 and -250
        ' becomes -100; the clamped text is what Validate writes back to the row.
        If CInt(Txt_BopRestrictor.Text) >= 100 Then
            Txt_BopRestrictor.Text = 100
        ElseIf CInt(Txt_BopRestrictor.Text) < -100 Then
            Txt_BopRestrictor.Text = -100
        End If

        If CInt(Txt_BopBalast.Text) >= 100 Then
            Txt_BopBalast.Text = 100
        ElseIf CInt(Txt_BopBalast.Text) < -100 Then
            Txt_BopBalast.Text = -100
        End If


        EBopTrack = Comb_BopTrack.SelectedValue
        ' Validate runs after the clamping so the corrected texts are pushed into the bound row
        ' before the columns below are set and EndEdit commits it.
        Validate()

        ' DataRelation for the Childform
        CType(ACCBopLaws.Current, DataRowView).Row("ID_BopListe") = CInt(comb_bopList.SelectedValue)


        ' The row is tied to the list chosen in comb_bopList, so after Update it matches the
        ' filter that RefreshBop applies with the same ID and stays in view.
        CType(ACCBopLaws.Current, DataRowView).Row("BopTrack") = EBopTrack




        ACCBopLaws.EndEdit()
        ACCBopLawsTA.Update(DSet_Bop.ACCBopLaws)

        Dim EID As Integer
        EID = comb_bopList.SelectedValue

        RefreshBop(EID)
        Comb_BopTrack.Enabled = False
        Comb_BopCar.Enabled = False
        Txt_BopBalast.ReadOnly = True
        Txt_BopRestrictor.ReadOnly = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False

    End Sub

    ''' <summary>
    ''' Discards uncommitted changes to the current entry, or the pending row from Button5, and
    ''' locks the group again.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ACCBopLaws.CancelEdit()
        Comb_BopTrack.Enabled = False
        Comb_BopCar.Enabled = False
        Txt_BopBalast.ReadOnly = True
        Txt_BopRestrictor.ReadOnly = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False

    End Sub

    ''' <summary>
    ''' Yes commits any pending edit, removes the current entry and writes the delete, then
    ''' refilters. No cancels the edit and exits early, because the code after the Select only
    ''' applies to the Yes path.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        Select Case (MessageBox.Show(My.Resources.Resources_Lang.deletebop5, "ACC ServerManager", MessageBoxButtons.YesNo))
            Case DialogResult.Yes
                'Aktualisieren Dataset
                ACCBopLaws.EndEdit()
                ACCBopLaws.RemoveCurrent()
                ACCBopLawsTA.Update(DSet_Bop.ACCBopLaws)
                ' Ansicht DGV aktualisieren

                Dim EID As Integer
                EID = comb_bopList.SelectedValue
                RefreshBop(EID)


            Case DialogResult.No
                ACCBopLaws.CancelEdit()
                Comb_BopTrack.Enabled = False
                Comb_BopCar.Enabled = False
                Txt_BopBalast.ReadOnly = True
                Txt_BopRestrictor.ReadOnly = True
                Button5.Enabled = True
                Button6.Enabled = True
                Button7.Enabled = False
                Button8.Enabled = False
                Button9.Enabled = False
                Exit Sub
            Case Else
        End Select

        ' The count is written a second time here, after RefreshBop has already set it, and reads
        ' the filtered source, so it counts only the current list's entries.
        Lab_DatenAnzahl.Text = ACCBopLaws.Count & " " & My.Resources.Resources_Lang.bop2


        Comb_BopTrack.Enabled = False
        Comb_BopCar.Enabled = False
        Txt_BopBalast.ReadOnly = True
        Txt_BopRestrictor.ReadOnly = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False

    End Sub

    ''' <summary>
    ''' Each change of the selected list refilters the entries, for example ID 5 gives the filter
    ''' "ID_BopListe =5".
    ''' </summary>
    Private Sub comb_EntryList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comb_bopList.SelectedIndexChanged

        Dim EID As Integer
        EID = comb_bopList.SelectedValue
        RefreshBop(EID)

    End Sub

    ''' <summary>
    ''' Filtering the binding source leaves the table's rows unchanged; only the view used by the
    ''' grid, the navigation buttons and the count changes.
    ''' </summary>
    Public Sub RefreshBop(EListID As Integer)

        ACCBopLaws.Filter = "ID_BopListe =" & EListID
        Lab_DatenAnzahl.Text = ACCBopLaws.Count & " " & My.Resources.Resources_Lang.bop2

    End Sub


    ''' <summary>
    ''' An empty name is refused. Otherwise the name goes to JsonBopSave, ListBox3 is listed again
    ''' so the new file shows up, and GlobEntrylistEdit is reset to False.
    ''' </summary>
    Private Sub Cmb_ELErstellen_Click(sender As Object, e As EventArgs) Handles Cmb_ELErstellen.Click
        If txt_NewBopLIstName.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.bop3, "Acc-ServerManager")
            Exit Sub
        End If
        JsonBopSave(txt_NewBopLIstName.Text)

        DirListBopListNew(ListBox3)
        GlobEntrylistEdit = False
    End Sub


    ''' <summary>
    ''' Copies the combo's displayed text into the new-list name box; the name is still checked on
    ''' creation.
    ''' </summary>
    Private Sub Cmb_TextCopie_Click(sender As Object, e As EventArgs) Handles Cmb_TextCopie.Click
        txt_NewBopLIstName.Text = Comb_BopErstellen.Text
    End Sub

    ''' <summary>
    ''' Lets only digits, minus, space and Backspace reach the box; setting e.Handled drops every
    ''' other character before it is inserted.
    ''' </summary>
    Private Sub Txt_BopBalast_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_BopBalast.KeyPress
        Dim key As Integer
        key = Asc(e.KeyChar)

        Select Case key
            Case 8, 32, 45 'Backspace, Space oder Minus
            Case 48 To 57 'Zahlen
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub Txt_BopRestrictor_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_BopRestrictor.KeyPress
        Dim key As Integer
        key = Asc(e.KeyChar)

        Select Case key
            Case 8, 32, 45 'Backspace, Space oder Minus
            Case 48 To 57 'Zahlen
            Case Else
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' The selected ListBox3 text is used as the file name inside the Boplisten folder. File.Delete
    ''' does not throw when the file does not exist, and the list is rebuilt after Yes.
    ''' </summary>
    Private Sub Cmd_delElisteJson_Click(sender As Object, e As EventArgs) Handles Cmd_delElisteJson.Click
        If ListBox3.SelectedItems.Count = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.nomarkfordelete, "ACC-ServerManager")
            Exit Sub
        End If
        Dim DeleteFile As String
        DeleteFile = ListBox3.SelectedItem.ToString

        Select Case MessageBox.Show(My.Resources.Resources_Lang.deletefilemessage_1 & " " & DeleteFile & " " & My.Resources.Resources_Lang.deletefilemessage_2, "ACC-ServerManager", MessageBoxButtons.YesNo)
            Case DialogResult.Yes
                File.Delete(GlobPfad & "\Boplisten\" & DeleteFile)
            Case DialogResult.No
                Exit Sub
            Case Else

        End Select
        DirListBopListNew(ListBox3)
    End Sub

    ''' <summary>
    ''' Handling DataError, even with an empty body, stops DataGridView from showing its default
    ''' error dialog for bad cell values.
    ''' </summary>
    Private Sub DVBopDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DVBopDataGridView.DataError

    End Sub

    Private Sub DBOPLowaGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DBOPLowaGridView.DataError

    End Sub

    ''' <summary>
    ''' Letters outside A-Z and a-z, such as umlauts, get Asc codes outside the allowed ranges and
    ''' are dropped by Case Else.
    ''' </summary>
    Private Sub Txt_BopName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_BopName.KeyPress  ' verbietet Steuerzeichen
        Dim key As Integer
        key = Asc(e.KeyChar)

        Select Case key
            Case 48 To 57    'Zahlen
            Case 65 To 90, 95    'Großbuchstaben
            Case 97 To 122, 95    'Kleinbuchstaben
            Case 45, 22, 32, 127, 8, 3    'Bindestrich, Backspace, Space  unterstrich leerzeichen progz copy paste backspace...
            Case Else
                e.Handled = True
        End Select
    End Sub


    ''' <summary>
    ''' Uses the same character set as the list-name box above; the text typed here becomes part of
    ''' the JSON file name.
    ''' </summary>
    Private Sub txt_NewBopLIstName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_NewBopLIstName.KeyPress  ' verbietet Steuerzeichen
        Dim key As Integer
        key = Asc(e.KeyChar)

        Select Case key
            Case 48 To 57    'Zahlen
            Case 65 To 90, 95    'Großbuchstaben
            Case 97 To 122, 95    'Kleinbuchstaben
            Case 45, 22, 32, 127, 8, 3    'Bindestrich, Backspace, Space  unterstrich leerzeichen progz copy paste backspace...
            Case Else
                e.Handled = True
        End Select
    End Sub
    ' Mono's Validate does nothing; see WriteBindings.
    Public Shadows Function Validate() As Boolean
        ' Shadows replaces Form.Validate for calls made inside this class, so the save handlers go
        ' through WriteBindings; they ignore the Boolean it returns.
        Return WriteBindings(Me)
    End Function
End Class
End Namespace
