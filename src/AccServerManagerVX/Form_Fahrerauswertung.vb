Imports System.Globalization

Namespace AccServerManagerVX
Public Class Form_Fahrerauswertung
    ''' <summary>
    ''' The UI culture is set before InitializeComponent because ApplyResources reads the localized
    ''' texts from it. Any GlobLanguage other than "DE" or "EN" keeps the thread's current culture.
    ''' </summary>
    Public Sub New()

        ' Hauptsprache ermitteln
        Select Case GlobLanguage
            Case "DE"
                Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
            Case "EN"
                Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        End Select

        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The grids and the time filter are set up before DirlistFA fills ListBox1, so they are ready
    ''' before the first server can be chosen.
    ''' </summary>
    Private Sub Form_Fahrerauswertung_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call initDataGrid1()                  ' Anzeigen der Kopfdaten GroupBox1
        Call initDataGrid2()                  ' Anzeigen der Kopfdaten GroupBox2
        Call initTimeFilter()                 ' Init Zeitintervall

        Call DirlistFA()                      ' Liest die Directory und Füllt ListBox1 für FA "Fahrerauswertung" List1 Datensatzlager
    End Sub


    Private Sub ListBox1_MouseUp(sender As Object, e As MouseEventArgs) Handles ListBox1.MouseUp

        ' A release with no server selected does nothing, so the current grids and result list
        ' stay as they are.
        If ListBox1.SelectedItem Is Nothing Then                ' Prüfung ob Item geselected wurde
        Else
            DataGridDriver1.DataSource = Nothing                        ' Löschen der Neuanlagen in der DataGrigGrid CHG030
            DataGridDriver2.DataSource = Nothing                        ' Löschen der Neuanlagen in der DataGrigGrid CHG030

            ' ListBox2 is emptied here, so it only ever shows results for the server just chosen.
            ListBox2.Items.Clear()                              ' Löscht die Einträge in Listbox2 um Garantieren das die Listbox leer Ist CHG030
            Call ClearAllRows()                                 ' Daten werden nur gelöscht solange sie nicht später neu Angezeigt werden. CHG030
            Call ServerListFA()                                 ' Ermittelt die Daten des ausgewählten Server Directory 

        End If
    End Sub

    ''' <summary>
    ''' This runs on every mouse release, even when no result is selected.
    ''' </summary>
    Private Sub ListBox2_MouseUp(sender As Object, e As MouseEventArgs) Handles ListBox2.MouseUp
        DataGridDriver1.DataSource = Nothing                ' Löschen der Neuanlagen in der DataGridGrid CHG030
        DataGridDriver2.DataSource = Nothing                ' Löschen der Neuanlagen in der DataGridGrid CHG030

        Call ClearAllRows()                                 ' Daten werden nur gelöscht solange sie nicht später neu Angezeigt werden. CHG030
        Call ResultValuesRead()                             ' Zeigt die Ergebnislisten der JSON Dateien an. Die Auswahl wird in der Listbox2
        ' ohne Anwahl der Treiberliste in der Datagrid Driver1 und Driver2 die obere und untere Liste.
        DeselectAllRowsInDataGridDriver1()                  ' CHG030 Clear all Selection Rows
        DeselectAllRowsInDataGridDriver2()                  ' CHG030 Clear all Selection Rows
    End Sub


    ' Anzeige der Daten DataGridDriver1 und View aller Daten in DatagridView1 ohne LapsDetail
    Private Sub DataGridDriver1_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridDriver1.CellMouseUp
        Call DriverList1View()              ' Fahrerdaten in DataGrid wird angezeigt

        DeselectAllRowsInDataGridDriver1()  ' CHG030 Clear all Selection Rows in DataGridDriver1 wird gemacht
        DeselectAllRowsInDataGridView1()    ' CHG030 Clear all Selection Rows in DataGridView1 wird gemacht
    End Sub

    ' Anzeige der Daten DataGridDriver2 und View aller Daten in DatagridView2 ohne LapsDetail
    Private Sub DataGridDriver2_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridDriver2.CellMouseUp
        Call DriverList2View()              ' Fahrerdaten in DataGrid wird angezeigt

        DeselectAllRowsInDataGridDriver2()  ' CHG030 Clear all Selection Rows in DataGridDriver2 wird gemacht
        DeselectAllRowsInDataGridView2()    ' CHG030 Clear all Selection Rows in DataGridView2 wird gemacht
    End Sub

    ''' <summary>
    ''' Only a mouse release re-runs the type filter. Toggling the box with the keyboard does not.
    ''' </summary>
    Private Sub CheckTraining_MouseUp(sender As Object, e As MouseEventArgs) Handles CheckTraining.MouseUp
        Call ServerListFA()             '  Typfilterung
    End Sub

    Private Sub CheckQuali_MouseUp(sender As Object, e As MouseEventArgs) Handles CheckQuali.MouseUp
        Call ServerListFA()             '  Typfilterung
    End Sub

    Private Sub CheckRace_MouseUp(sender As Object, e As MouseEventArgs) Handles CheckRace.MouseUp
        Call ServerListFA()             '  Typfilterung
    End Sub

    ''' <summary>
    ''' ClearSelection alone leaves a current cell. Setting CurrentCell to Nothing also removes it.
    ''' </summary>
    Public Sub DeselectAllRowsInDataGridDriver1()       ' CHG030
        With Me.DataGridDriver1
            .ClearSelection()
            .CurrentCell = Nothing
        End With
    End Sub

    Public Sub DeselectAllRowsInDataGridDriver2()       ' CHG030
        With Me.DataGridDriver2
            .ClearSelection()
            .CurrentCell = Nothing
        End With
    End Sub

    Public Sub DeselectAllRowsInDataGridView1()       ' CHG030
        With Me.DataGridView1
            .ClearSelection()
            .CurrentCell = Nothing
        End With
    End Sub

    Public Sub DeselectAllRowsInDataGridView2()       ' CHG030
        With Me.DataGridView2
            .ClearSelection()
            .CurrentCell = Nothing
        End With
    End Sub

    ' Löscht die ausgewählte Ergebnisse
    Private Sub cmbResultsDelete_Click(sender As Object, e As EventArgs) Handles cmbResultsDelete.Click
        Dim drr As Boolean

        ' With nothing marked, the message is shown and no confirmation is asked.
        If ListBox2.SelectedItems.Count = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.nomarkfordelete, "ACC-ServerManager")
            Return
        End If
        Dim result As DialogResult
        result = MessageBox.Show(My.Resources.Resources_Lang.deletresults, "ACC-ServerManager", MessageBoxButtons.YesNo)   ' CHG015
        ' Any answer other than Yes cancels without deleting.
        If (result = DialogResult.Yes) Then
        Else
            Return
        End If

        drr = DeletResults()
        ' The result of DeletResults only picks which status text appears on the main form.
        If drr = True Then
            Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.resultdeletok
        Else
            Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.resultdeletcancel
        End If
    End Sub
End Class
End Namespace
