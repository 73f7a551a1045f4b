' A Windows form that loads results from server result files and derives further tables from them,
' all held in the typed DataSet DSet_AusW and written to storage through table adapters. On load,
' each adapter fills its table, the result grid is set up, and league settings are read. The
' evaluate button clears the stored results, then passes each matching file in the selected
' setting's results folder to QEGridFuellen and reloads the tables. Other buttons run QMittelwert,
' QGesamtMittel or Cupeinteilung, each time after clearing the stored table where needed and
' reloading the DataSet afterwards so the bound grids match storage.
Namespace AccServerManagerVX
Partial Public Class Form_Auswertung
    Inherits System.Windows.Forms.Form

    Private Sub Form_Auswertung_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Me.TB_Cup_5TA.Fill(Me.DSet_AusW.TB_Cup_5)
        Me.TB_Cup_4TA.Fill(Me.DSet_AusW.TB_Cup_4)
        Me.TB_Cup_3TA.Fill(Me.DSet_AusW.TB_Cup_3)
        Me.TB_Cup_2TA.Fill(Me.DSet_AusW.TB_Cup_2)
        Me.TB_Cup_1TA.Fill(Me.DSet_AusW.TB_Cup_1)

        Me.TB_QMittelwertTA.Fill(Me.DSet_AusW.TB_QMittelwert)
        Me.TB_QMittelwertTA.Fill(Me.DSet_AusW.TB_QMittelwert)
        Me.TB_QGesamtMittelTA.Fill(Me.DSet_AusW.TB_QGesamtMittel)
        Me.TB_QMittelwertTA.Fill(Me.DSet_AusW.TB_QMittelwert)

        ' DataGridSet sets columns by index, so the grid must already have its 15 bound columns
        ' when this runs.
        DataGridSet()
        Me.QErgebnisTA.Fill(Me.DSet_AusW.TB_QErgebnis)
        DirListSettings()

        IniLoadLigaAusw()

    End Sub

    ''' <summary>
    ''' Hides column 0 and sets widths and headers for columns 1 to 14 by position, so a change in
    ''' the column order of TB_QErgebnis puts headers over the wrong data, and fewer than 15 columns
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub DataGridSet()
        DGV_QErgebnisse.Columns(0).Visible = False
        DGV_QErgebnisse.Columns(1).Width = 50
        DGV_QErgebnisse.Columns(1).HeaderText = "Setting"
        DGV_QErgebnisse.Columns(2).Width = 100
        DGV_QErgebnisse.Columns(2).HeaderText = "Datum"
        DGV_QErgebnisse.Columns(3).Width = 80
        DGV_QErgebnisse.Columns(3).HeaderText = "Steam-ID"
        DGV_QErgebnisse.Columns(4).Width = 110
        DGV_QErgebnisse.Columns(4).HeaderText = "Name"
        DGV_QErgebnisse.Columns(5).Width = 110
        DGV_QErgebnisse.Columns(5).HeaderText = "Vorname"
        DGV_QErgebnisse.Columns(6).Width = 70
        DGV_QErgebnisse.Columns(6).HeaderText = "Rundenzeit"
        DGV_QErgebnisse.Columns(7).Width = 70
        DGV_QErgebnisse.Columns(7).HeaderText = "Ges. Zeit"
        DGV_QErgebnisse.Columns(8).Width = 60
        DGV_QErgebnisse.Columns(8).HeaderText = "Runden"

        DGV_QErgebnisse.Columns(9).Width = 80
        DGV_QErgebnisse.Columns(9).HeaderText = "B-Sec. 1"
        DGV_QErgebnisse.Columns(10).Width = 80
        DGV_QErgebnisse.Columns(10).HeaderText = "B-Sec. 2"
        DGV_QErgebnisse.Columns(11).Width = 80
        DGV_QErgebnisse.Columns(11).HeaderText = "B-Sec. 3"
        DGV_QErgebnisse.Columns(12).Width = 80
        DGV_QErgebnisse.Columns(12).HeaderText = "L-Sec. 1"
        DGV_QErgebnisse.Columns(13).Width = 80
        DGV_QErgebnisse.Columns(13).HeaderText = "L-Sec. 2"
        DGV_QErgebnisse.Columns(14).Width = 80
        DGV_QErgebnisse.Columns(14).HeaderText = "L-Sec. 3"
    End Sub

    ''' <summary>
    ''' With "Liga1" selected, files are read from GlobSettingPfad &amp; "\Liga1\results".
    ''' </summary>
    Private Sub Bt_Auswerten_Click(sender As Object, e As EventArgs) Handles Bt_Auswerten.Click
        Dim s As String, sFilter As String
        ' With nothing selected, nothing is cleared or read.
        If Comb_Settings.SelectedItem Is Nothing Then Exit Sub
        s = Comb_Settings.SelectedItem.ToString
        Dim sPath As String = GlobSettingPfad & "\" & s & "\" & "results"
        ' DeleteAll followed by Fill empties both the store and the DataSet, so each click
        ' replaces earlier results instead of adding to them.
        QErgebnisTA.DeleteAll()
        QErgebnisTA.Fill(Me.DSet_AusW.TB_QErgebnis)
        ' Select Case True takes the first checked radio button, giving a file name pattern
        ' containing _P, _Q or _R.
        Select Case True
            Case RBut_Filter1.Checked
                sFilter = "*_P*"
            Case RBut_Filter2.Checked
                sFilter = "*_Q*"
            Case RBut_Filter3.Checked
                sFilter = "*_R*"
        End Select
        LBox_Files.Items.Clear()
        ' Only the top level of the folder is searched, and GetFiles throws
        ' DirectoryNotFoundException if the folder does not exist.
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(sPath, FileIO.SearchOption.SearchTopLevelOnly, sFilter)
            LBox_Files.Items.Add(foundFile)
            QEGridFuellen(foundFile, s)
        Next
        ' Reloaded after every file has been handled, so the grid and ABF_EindFahrer show the rows
        ' written by QEGridFuellen.
        QErgebnisTA.Fill(Me.DSet_AusW.TB_QErgebnis)
        EindFahrerTA.Fill(Me.DSet_AusW.ABF_EindFahrer)
    End Sub

    ''' <summary>
    ''' Validate commits the value in the active control, EndEdit commits the current bound row,
    ''' then UpdateAll writes every changed table of DSet_AusW.
    ''' </summary>
    Private Sub QErgebnisBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.TB_QErgebnis.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DSet_AusW)
    End Sub

    ''' <summary>
    ''' Each table is refilled right after its DeleteAll, so the DataSet holds no stale rows when
    ''' UpdateAll runs.
    ''' </summary>
    Private Sub Bt_TBDelete_Click(sender As Object, e As EventArgs) Handles Bt_TBDelete.Click
        Me.QErgebnisTA.DeleteAll()
        Me.QErgebnisTA.Fill(Me.DSet_AusW.TB_QErgebnis)
        Me.TB_QMittelwertTA.DeleteAll()
        Me.TB_QMittelwertTA.Fill(Me.DSet_AusW.TB_QMittelwert)
        Me.TB_QGesamtMittelTA.DeleteAll()
        Me.TB_QGesamtMittelTA.Fill(Me.DSet_AusW.TB_QGesamtMittel)
        EindFahrerTA.Fill(Me.DSet_AusW.ABF_EindFahrer)
        Me.TableAdapterManager.UpdateAll(Me.DSet_AusW)
    End Sub

    ''' <summary>
    ''' Does the same as Bt_Mittelwert_Click.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        QMittelwert()
        Me.TB_QMittelwertTA.Fill(Me.DSet_AusW.TB_QMittelwert)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        IniSaveLigaAusw()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        IniLoadLigaAusw()
    End Sub

    ''' <summary>
    ''' Clearing the stored table before QGesamtMittel keeps new rows from being added to old ones.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click, Bt_GMitelwert.Click
        Me.TB_QGesamtMittelTA.DeleteAll()
        Me.TB_QGesamtMittelTA.Fill(Me.DSet_AusW.TB_QGesamtMittel)
        QGesamtMittel()
        Me.TB_QGesamtMittelTA.Fill(Me.DSet_AusW.TB_QGesamtMittel)
    End Sub

    ''' <summary>
    ''' All five cup tables are emptied before Cupeinteilung runs and reloaded after it.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.TB_Cup_1TA.DeleteAll()
        Me.TB_Cup_2TA.DeleteAll()
        Me.TB_Cup_3TA.DeleteAll()
        Me.TB_Cup_4TA.DeleteAll()
        Me.TB_Cup_5TA.DeleteAll()

        Cupeinteilung()

        Me.TB_Cup_1TA.Fill(Me.DSet_AusW.TB_Cup_1)
        Me.TB_Cup_2TA.Fill(Me.DSet_AusW.TB_Cup_2)
        Me.TB_Cup_3TA.Fill(Me.DSet_AusW.TB_Cup_3)
        Me.TB_Cup_4TA.Fill(Me.DSet_AusW.TB_Cup_4)
        Me.TB_Cup_5TA.Fill(Me.DSet_AusW.TB_Cup_5)

        ' The numeric values are divided by 1000, so 1500 shows as "Zeit +1.5 Sek", with the
        ' decimal separator of the current culture.
        Lab_Zeit1.Text = "Zeit +" & (Num_TimePRO.Value / 1000) & " Sek"
        Lab_Zeit2.Text = "Zeit +" & (Num_TimeProAM.Value / 1000) & " Sek"
        Lab_Zeit3.Text = "Zeit +" & (Num_TimeAM.Value / 1000) & " Sek"
        Lab_Zeit4.Text = "Zeit +" & (Num_TimeSilver.Value / 1000) & " Sek"
        Lab_Zeit5.Text = "Zeit +" & (Num_TimeNational.Value / 1000) & " Sek"

    End Sub

    ''' <summary>
    ''' Writes only TB_QErgebnis changes through QErgebnisTA, unlike UpdateAll, which covers every
    ''' table.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs)
        Me.TB_QErgebnis.EndEdit()
        Me.QErgebnisTA.Update(Me.DSet_AusW)
    End Sub

    Private Sub Bt_Mittelwert_Click(sender As Object, e As EventArgs) Handles Bt_Mittelwert.Click
        QMittelwert()
        Me.TB_QMittelwertTA.Fill(Me.DSet_AusW.TB_QMittelwert)
    End Sub

End Class
End Namespace
