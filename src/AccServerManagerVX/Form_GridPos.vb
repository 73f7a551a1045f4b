' Assigns starting grid positions to the teams of a chosen entry list, using the order of a loaded
' results leaderboard. The user picks a folder in ListBox4 and a results file in ListBox5,
' ResultView loads that file and fills DGV_Result's leaderboard for the selected entry list, and
' AutoGrid walks those rows to number the matching DEntryTeam rows and save them. SELId holds the
' selected entry list ID and is shared by the filter, refresh and grid code, so the combo box must
' have a value before any of them runs.
Imports System.Data.Sql
Imports System.Threading
Imports System.Globalization
Imports System.Data.SqlClient
Imports AccServerManagerVX.DSet_EListTableAdapters

Namespace AccServerManagerVX
Public Class Form_GridPos
    Dim SELId As Integer


    ''' <summary>
    ''' UI culture is set before InitializeComponent so the designer loads the localized resources;
    ''' any GlobLanguage value other than DE or EN keeps the current culture.
    ''' </summary>
    Public Sub New()
        Select Case GlobLanguage
            Case "DE"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Case "EN"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
        End Select
        '<----Design intern initialisieren------->
        InitializeComponent()
        ListPathBinding(comb_EntryList)
    End Sub

    Private Sub Form_GridPos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DEntryTeamTA.Fill(Me.DSet_EList.DEntryTeam)
        Me.DEntrylistTA.Fill(Me.DSet_EList.DEntrylist)



        DListSettings(ListBox4)

        SELId = comb_EntryList.SelectedValue
        Me.DEntryTeamTA.Fill(Me.DSet_EList.DEntryTeam)
        ' Shows only the teams of the entry list selected in the combo box.
        DEntryTeam.Filter = "ID_EntryList =" & SELId


    End Sub

    Private Sub ListBox4_MouseUp(sender As Object, e As MouseEventArgs) Handles ListBox4.MouseUp
        Dim Actpath As String

        Dim DataPath As ListBox = ListBox5

        If ListBox4.SelectedItem Is Nothing Then
            Exit Sub
        End If
        Actpath = ListBox4.SelectedItem.ToString

        ' Builds the results subfolder path of the chosen folder, and FListResults fills ListBox5
        ' from it.
        Dim AktPath As String = GlobSettingPfad & "\" & Actpath & "\results"

        FListResults(DataPath, AktPath)

    End Sub

    ''' <summary>
    ''' Enters edit mode: only the end button stays enabled, and the team grid becomes editable cell
    ''' by cell.
    ''' </summary>
    Private Sub Cmb_GPEdit_Click(sender As Object, e As EventArgs) Handles Cmb_GPEdit.Click
        Cmb_GPStart.Enabled = False
        Cmb_GPEdit.Enabled = False
        Cmb_GPEditEnd.Enabled = True

        Cmb_GPStart.BackColor = Color.Transparent
        Cmb_GPEdit.BackColor = Color.Transparent

        Cmb_GPEditEnd.BackColor = Color.FromArgb(179, 210, 182)

        DEntryTeamDGV2.ReadOnly = False
        DEntryTeamDGV2.SelectionMode = DataGridViewSelectionMode.CellSelect
    End Sub

    ''' <summary>
    ''' Leaves edit mode, commits the pending edit on the binding source and writes the team table
    ''' back, then reapplies the entry list filter.
    ''' </summary>
    Private Sub Cmb_GPEditEnd_Click(sender As Object, e As EventArgs) Handles Cmb_GPEditEnd.Click

        Cmb_GPStart.Enabled = True
        Cmb_GPEdit.Enabled = True
        Cmb_GPEditEnd.Enabled = False

        Cmb_GPStart.BackColor = Color.FromArgb(179, 210, 182)
        Cmb_GPEdit.BackColor = Color.FromArgb(179, 210, 182)

        Cmb_GPEditEnd.BackColor = Color.Transparent

        DEntryTeamDGV2.ReadOnly = True
        DEntryTeamDGV2.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        DEntryTeam.EndEdit()
        DEntryTeamTA.Update(Me.DSet_EList.DEntryTeam)
        DEntryTeamTA.Update(Me.DSet_EList.DEntryTeam)

        Dim BefS As String = "ID_EntryList =" & SELId
        DEntryTeam.Filter = BefS
    End Sub

    Private Sub ListBox5_MouseUp(sender As Object, e As MouseEventArgs) Handles ListBox5.MouseUp
        ResultView()
    End Sub

    Private Sub RB_Sort1_MouseUp(sender As Object, e As MouseEventArgs) Handles RB_Sort1.MouseUp
        ResultView()
    End Sub

    Private Sub RB_Sort2_MouseUp(sender As Object, e As MouseEventArgs) Handles RB_Sort2.MouseUp
        ResultView()
    End Sub

    ''' <summary>
    ''' Copies column 1 of the double-clicked row into Txt_Savetycar, which AutoGrid treats as the
    ''' team name to place first.
    ''' </summary>
    Private Sub DEntryTeamDGV2_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DEntryTeamDGV2.CellDoubleClick
        Dim Team As String
        Team = DEntryTeamDGV2.CurrentRow.Cells(1).Value.ToString
        Txt_Savetycar.Text = Team
    End Sub

    Private Sub comb_EntryList_SelectedValueChanged(sender As Object, e As EventArgs) Handles comb_EntryList.SelectedValueChanged
        Teamrefrech()
    End Sub

    Private Sub Cmb_GPStart_Click(sender As Object, e As EventArgs) Handles Cmb_GPStart.Click
        AutoGrid()
    End Sub


    Private Sub Teamrefrech()
        SELId = comb_EntryList.SelectedValue
        Me.DEntryTeamTA.Fill(Me.DSet_EList.DEntryTeam)
        DEntryTeam.Filter = "ID_EntryList =" & SELId

    End Sub

    ''' <summary>
    ''' Does nothing until both a folder and a result file are selected.
    ''' </summary>
    Private Sub ResultView()
        Dim GEL As Integer
        Dim GridPath As String
        Dim GridResult As String

        If ListBox4.SelectedItem Is Nothing Then
            Exit Sub
        End If

        If ListBox5.SelectedItem Is Nothing Then
            Exit Sub
        End If
        GEL = comb_EntryList.SelectedValue
        GridPath = ListBox4.SelectedItem.ToString
        GridResult = ListBox5.SelectedItem.ToString

        Dim AktPath As String = GlobSettingPfad & "\" & GridPath & "\results" & "\" & GridResult

        ' LBoard reads the chosen result file, and the leaderboard is then filled for entry list
        ' GEL.
        LBoard(AktPath)
        ABF_LBoardTA.Fill(Me.DSet_EList.ABF_LBoard, GEL)

        ' If neither radio button is checked, the previous sort stays in place.
        If RB_Sort1.Checked = True Then
            ABF_LBoard.Sort = "Platz ASC"
        ElseIf RB_Sort2.Checked = True Then
            ABF_LBoard.Sort = "Platz DESC"
        End If

    End Sub

    ''' <summary>
    ''' Numbers teams in DGV_Result row order by filtering DEntryTeam down to one team at a time and
    ''' writing GridPos on its current row.
    ''' </summary>
    Private Sub AutoGrid()

        Dim Teamname As String = Txt_Savetycar.Text
        Dim RowCount As Integer
        Dim i As Integer
        Dim Team As String
        ' NR is a String, but NR + 2 and NR + 1 add numerically, so "1" becomes "3".
        Dim NR As String = 1

        RowCount = DGV_Result.Rows.Count

        ' With the checkbox set, the named team takes position 1 and the next team starts at 3,
        ' giving 1, 3, 4, 5. Without it the teams get 1, 2, 3.
        If Chb_Savetycar.Checked = True Then

            ' Single quotes are doubled so that a team name containing an apostrophe still gives a
            ' valid filter expression.
            Dim AnaS1 As String = "ID_EntryList =" & SELId & " And Teamname ='" & Replace(Teamname, "'", "''") & "'"
            DEntryTeam.Filter = AnaS1

            If DEntryTeam.Count = 0 Then

            ElseIf DEntryTeam.Count > 0 Then
                CType(DEntryTeam.Current, DataRowView).Row.Item("GridPos") = NR
                NR = NR + 2


            End If

        End If

        For i = 0 To (RowCount - 1)
            Team = DGV_Result.Rows(i).Cells(1).Value.ToString

            ' Skips the team already placed first so it is not numbered twice.
            If Team = Teamname And Chb_Savetycar.Checked = True Then

            Else
                Dim AnaS1 As String = "ID_EntryList =" & SELId & " AND Teamname ='" & Replace(Team, "'", "''") & "'"
                DEntryTeam.Filter = AnaS1

                ' A team not found in this entry list uses up no number, so the positions stay
                ' consecutive.
                If DEntryTeam.Count = 0 Then

                ElseIf DEntryTeam.Count > 0 Then
                    CType(DEntryTeam.Current, DataRowView).Row.Item("GridPos") = NR
                    NR = NR + 1


                End If


            End If

        Next

        DEntryTeam.EndEdit()
        DEntryTeamTA.Update(Me.DSet_EList.DEntryTeam)
        DEntryTeamTA.Update(Me.DSet_EList.DEntryTeam)

        ' Clears the per-team filter so the grid again lists the whole entry list.
        Dim BefS As String = "ID_EntryList =" & SELId
        DEntryTeam.Filter = BefS
    End Sub


    Private Sub DEntrylistBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' Validate commits pending edits in the controls before UpdateAll writes every table of
        ' the dataset.
        Me.Validate()
        Me.DEntrylist.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DSet_EList)

    End Sub
End Class
End Namespace
