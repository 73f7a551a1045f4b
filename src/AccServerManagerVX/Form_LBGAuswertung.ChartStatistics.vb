' Builds the statistics side of the results form. Sektor1–Sektor3 turn the best-sector query into
' ranked tables with gaps to the fastest. Chart_fill draws one position line per car across a
' chosen lap window. Several small routines copy headline values (podium, best lap, best sectors,
' the highest Kons value, track and session data) from the shared DSet_LBErgebnis tables into text
' boxes. Button handlers print, copy, save or redraw Chart1, and the ChartCut field decides
' whether Chart_fill resets the lap-range spinners or keeps the user's values.
Imports System.Math
Imports System.Drawing.Image
Imports System.Windows
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.Common
Imports System.Data.SqlTypes
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports AccServerManagerVX.Module_Auswertung
Imports System.CodeDom
Imports System.Reflection.Emit
Imports System.Data.SqlClient
Imports System.IO.Path
Imports Ionic.Zip
Imports Ionic.Zlib

Namespace AccServerManagerVX
Partial Public Class Form_LBGAuswertung
    Inherits System.Windows.Forms.Form

    '____________________________________________________________Statistik__________________________________________________________________________
    'Sektor Zeiten
    Sub Sektor1()
        'Fncn____________________________________________________________________________________________________________________________________________________________________
        ABF_BestSektorTA.Fill(DSet_LBErgebnis.ABF_BestSektor, 1)
        ' Fills the shared ABF_BestSektor table for sector 1 and rebuilds TAB_Sektor1 from it. Pos
        ' is taken from the row order the Fill returns, so the ranking depends on that order. The
        ' Gap column is each row's BestSplit minus the BestSplit of the first row.
        Dim Zeilenzähler As Integer
        Dim TZeit As Long
        'Datentabellen_______________________________________________________________________________________________________________________________________________________________
        Dim TBestSektorRow As DSet_LBErgebnis.ABF_BestSektorDataTable = DSet_LBErgebnis.ABF_BestSektor
        Dim TBestSektor1Row As DSet_LBErgebnis.TAB_Sektor1DataTable = DSet_LBErgebnis.TAB_Sektor1
        'Prozess ____________________________________________________________________________________________________________________________________________________________________
        TBestSektor1Row.Clear()
        Dim counting = TBestSektorRow.Rows.Count
        If counting = 0 Then
            Exit Sub
        End If
        ' The first row's split is the reference for all gaps, so the first row is assumed to be
        ' the fastest.
        Dim ASektor As Long = TBestSektorRow.Rows(0).Item("BestSplit")
        For Zeilenzähler = 0 To counting - 1 Step 1
            Dim Zeile As DataRow = TBestSektor1Row.NewRow()
            Zeile("Pos") = Zeilenzähler + 1
            Zeile("RaceNumber") = TBestSektorRow.Rows(Zeilenzähler).Item("RaceNumber")
            Zeile("Driver") = TBestSektorRow.Rows(Zeilenzähler).Item("CurDriverFirstName") & " " & TBestSektorRow.Rows(Zeilenzähler).Item("CurDriverLastName")
            Zeile("BestSplit") = TBestSektorRow.Rows(Zeilenzähler).Item("BestSplit")
            Zeile("TBestSplit") = TBestSektorRow.Rows(Zeilenzähler).Item("TBestSplit")
            ' Example: the reference is 30500 and this row is 31250, so Gap is 750 and TGap is 750
            ' formatted by timeform_Track. The leader row gets Gap 0 and the placeholder text
            ' "-:-".
            If Zeilenzähler > 0 Then
                TZeit = CLng(TBestSektorRow.Rows(Zeilenzähler).Item("BestSplit")) - ASektor
                Zeile("Gap") = TZeit
                Zeile("TGap") = timeform_Track(TZeit)
            Else
                Zeile("Gap") = 0
                Zeile("TGap") = "-:-"
            End If
            TBestSektor1Row.Rows.Add(Zeile)
        Next
    End Sub
    ''' <summary>
    ''' Same steps as Sektor1, but the shared ABF_BestSektor table is refilled with sector 2 and the
    ''' result goes to TAB_Sektor2. Calling the sector routines one after another overwrites
    ''' ABF_BestSektor each time.
    ''' </summary>
    Sub Sektor2()
        Dim Zeilenzähler As Integer
        Dim TZeit As Long
        'Datentabellen_______________________________________________________________________________________________________________________________________________________________
        ABF_BestSektorTA.Fill(DSet_LBErgebnis.ABF_BestSektor, 2)
        Dim TBestSektorRow As DSet_LBErgebnis.ABF_BestSektorDataTable = DSet_LBErgebnis.ABF_BestSektor
        Dim TBestSektor2Row As DSet_LBErgebnis.TAB_Sektor2DataTable = DSet_LBErgebnis.TAB_Sektor2
        'Prozess ____________________________________________________________________________________________________________________________________________________________________
        TBestSektor2Row.Clear()
        Dim counting = TBestSektorRow.Rows.Count
        If counting = 0 Then
            Exit Sub
        End If
        Dim ASektor As Long = TBestSektorRow.Rows(0).Item("BestSplit")
        For Zeilenzähler = 0 To counting - 1 Step 1
            Dim Zeile As DataRow = TBestSektor2Row.NewRow()
            Zeile("Pos") = Zeilenzähler + 1
            Zeile("RaceNumber") = TBestSektorRow.Rows(Zeilenzähler).Item("RaceNumber")
            Zeile("Driver") = TBestSektorRow.Rows(Zeilenzähler).Item("CurDriverFirstName") & " " & TBestSektorRow.Rows(Zeilenzähler).Item("CurDriverLastName")
            Zeile("BestSplit") = TBestSektorRow.Rows(Zeilenzähler).Item("BestSplit")
            Zeile("TBestSplit") = TBestSektorRow.Rows(Zeilenzähler).Item("TBestSplit")
            If Zeilenzähler > 0 Then
                TZeit = CLng(TBestSektorRow.Rows(Zeilenzähler).Item("BestSplit")) - ASektor
                Zeile("Gap") = TZeit
                Zeile("TGap") = timeform_Track(TZeit)
            Else
                Zeile("Gap") = 0
                Zeile("TGap") = "-:-"
            End If
            TBestSektor2Row.Rows.Add(Zeile)
        Next
    End Sub
    ''' <summary>
    ''' Same steps as Sektor1 for sector 3, writing to TAB_Sektor3.
    ''' </summary>
    Sub Sektor3()
        Dim Zeilenzähler As Integer
        Dim TZeit As Long
        'Datentabellen_______________________________________________________________________________________________________________________________________________________________
        ABF_BestSektorTA.Fill(DSet_LBErgebnis.ABF_BestSektor, 3)
        Dim TBestSektorRow As DSet_LBErgebnis.ABF_BestSektorDataTable = DSet_LBErgebnis.ABF_BestSektor
        Dim TBestSektor3Row As DSet_LBErgebnis.TAB_Sektor3DataTable = DSet_LBErgebnis.TAB_Sektor3
        'Prozess ____________________________________________________________________________________________________________________________________________________________________
        TBestSektor3Row.Clear()
        Dim counting = TBestSektorRow.Rows.Count
        If counting = 0 Then
            Exit Sub
        End If
        Dim ASektor As Long = TBestSektorRow.Rows(0).Item("BestSplit")
        For Zeilenzähler = 0 To counting - 1 Step 1
            Dim Zeile As DataRow = TBestSektor3Row.NewRow()
            Zeile("Pos") = Zeilenzähler + 1
            Zeile("RaceNumber") = TBestSektorRow.Rows(Zeilenzähler).Item("RaceNumber")
            Zeile("Driver") = TBestSektorRow.Rows(Zeilenzähler).Item("CurDriverFirstName") & " " & TBestSektorRow.Rows(Zeilenzähler).Item("CurDriverLastName")
            Zeile("BestSplit") = TBestSektorRow.Rows(Zeilenzähler).Item("BestSplit")
            Zeile("TBestSplit") = TBestSektorRow.Rows(Zeilenzähler).Item("TBestSplit")
            If Zeilenzähler > 0 Then
                TZeit = CLng(TBestSektorRow.Rows(Zeilenzähler).Item("BestSplit")) - ASektor
                Zeile("Gap") = TZeit
                Zeile("TGap") = timeform_Track(TZeit)
            Else
                Zeile("Gap") = 0
                Zeile("TGap") = "-:-"
            End If
            TBestSektor3Row.Rows.Add(Zeile)
        Next
    End Sub
    'Rundenzeiten Chart
    Sub Chart_fill()
        ' Draws a position-per-lap line chart. It first creates one series per car from
        ' ABF_LBLines, then adds a point for each lap in the selected window from ABF_LBELaps, and
        ' finally adds a closing point at the last lap using each car's Platz value. The series
        ' name is chosen by the legend radio buttons in all three passes, and points are found by
        ' that name.
        Dim SysError As String
        Dim Seriesname As String

        Dim Count As Integer
        Dim i As Integer
        Dim lastlap As Integer 'letzte Runde
        Dim y, o As Integer
        Dim DRstart As Integer
        Dim DRstop As Integer

        Dim ArrayLoader(1, 1) As String
        'DataTables Abholen

        Dim TLead As DSet_LBErgebnis.ACCLBoardDataTable = DSet_LBErgebnis.ACCLBoard
        Dim ABF_LBLineRows As DSet_LBErgebnis.ABF_LBLinesDataTable = DSet_LBErgebnis.ABF_LBLines

        count = DSet_LBErgebnis.ACCLBoard.Rows.Count
        ' This is only a row count, used for the empty check. It is replaced by the real lap count
        ' below.
        lastlap = DSet_LBErgebnis.ABF_LBLines.Rows.Count

        'Selects ____________________________________________________________________________________________________________________________________________________________________
        If count = 0 Or lastlap = 0 Then
            Exit Sub
        End If

        Dim ABF_LBLinerow As DataRow()
        Dim Filter As String
        Dim Wert As String

        ' The lap count comes from the first line row's LapCount column.
        lastlap = ABF_LBLineRows.Rows(0).Item("LapCount").ToString  'erhalte Last Lap
        ' When ChartCut is False the spinners are reset from the race length. Example: with 7
        ' laps, Minimum and Value both become 7. With 45 laps, Minimum becomes 10 and Value
        ' becomes 45 if the spinner's Maximum allows it, otherwise 60.
        If ChartCut = False Then
            If lastlap < 10 Then
                Num_RundeMax.Minimum = lastlap
            Else
                Num_RundeMax.Minimum = 10
            End If
            If lastlap <= Num_RundeMax.Maximum Then
                Num_RundeMax.Value = lastlap
            Else
                Num_RundeMax.Value = 60
            End If
        End If

        SysError = 1  'Sender
        Filter = "LapCount > 0" 'Suche    alle Reihen in Linien Tabelle die nicht Null Runden sind
        Wert = "ID ASC"
        ' Only cars with at least one lap get a series, ordered by ID.
        ABF_LBLinerow = ABF_LBLineRows.Select(Filter, Wert)

        Dim Zeilenzählm As Integer = ABF_LBLinerow.Length ' Anzahl der Fahrer
        DRstart = Num_RundeAnf.Value
        ' The window covers Num_RundeMax laps from the start lap. Example: start 5 and width 10
        ' give laps 5 to 14.
        DRstop = DRstart + Num_RundeMax.Value - 1
        Count = Zeilenzählm
        Chart1.Series.Clear()
        ' The chart grows with the field size: fewer than 30 cars gives 510 pixels, 30 to 59 gives
        ' 1020, and 60 or more gives 1550.
        If Count < 30 Then
            Chart1.Height = 510
        ElseIf Count >= 30 And Count < 60 Then
            Chart1.Height = 1020
        Else
            Chart1.Height = 1550
        End If

        Chart1.Legends(0).Title = "Start #"
        Chart1.ChartAreas(0).AxisX.Title = "Lap"
        Chart1.ChartAreas(0).AxisX.Minimum = DRstart
        Chart1.ChartAreas(0).AxisX.Maximum = DRstop
        Chart1.ChartAreas(0).AxisX.Interval = 2
        Chart1.ChartAreas(0).AxisY.Title = "Position"
        Chart1.ChartAreas(0).AxisY.Minimum = 0
        Chart1.ChartAreas(0).AxisY.Interval = 5

        Dim LBLap As String

        'Series aufbauen
        For i = 0 To (ABF_LBLinerow.GetUpperBound(0))
            Dim SwitchLeg1 As Boolean = True
            ' Select Case on True picks the first legend radio button that is checked. The same
            ' name rule must match in all three passes, otherwise Series(Seriesname) cannot find
            ' the series.
            Select Case SwitchLeg1  ' Abfrage der legende
                Case RButton1_Legende.Checked  'Starnummmer
                    Seriesname = ABF_LBLinerow(i).Item("RaceNumber")
                Case RButton2_Legende.Checked   'Fahrer 1. Buchstabe Nachname
                    Dim vnamec As String = Microsoft.VisualBasic.Left(ABF_LBLinerow(i).Item("CurDriverFirstName"), 1)
                    Dim naname As String = ABF_LBLinerow(i).Item("CurDriverLastName")
                    Seriesname = vnamec + ". " + naname
                Case RButton3_Legende.Checked  ' Fahre Vorname und Nachname
                    Dim vnamec As String = ABF_LBLinerow(i).Item("CurDriverFirstName")
                    Dim naname As String = ABF_LBLinerow(i).Item("CurDriverLastName")
                    Seriesname = vnamec + ". " + naname
            End Select

            Chart1.Series.Add(New DataVisualization.Charting.Series(Seriesname))
            Chart1.Series(Seriesname).ChartType = DataVisualization.Charting.SeriesChartType.Line
            Chart1.Series(Seriesname).BorderWidth = 2
            Chart1.Series(Seriesname).MarkerStyle = DataVisualization.Charting.MarkerStyle.Circle
            Chart1.Series(Seriesname).MarkerSize = 5
        Next

        'Bei 0 beginnende durchzählung

        Dim ABF_LBELapsRows As DSet_LBErgebnis.ABF_LBELapsDataTable = DSet_LBErgebnis.ABF_LBELaps
        Dim ABF_LBELapsrow As DataRow()
        Dim FilterLBE As String
        Dim WertLBE As String
        Dim ZParm3 As Integer

        y = 0
        ' Loops over laps 1 to lastlap-1, and the last lap is plotted separately from Platz. y
        ' counts every lap, including those before DRstart, so the loop ends after lap DRstop.
        ' Example: DRstart 5 and DRstop 14 plot laps 5 to 14.
        For o = 1 To (lastlap - 1) 'Runden
            If o >= DRstart Then
                ZParm3 = 0
                LBLap = o
                ' Selects all rows of this lap, ordered by ID.
                FilterLBE = "Lap = '" + LBLap + "'"
                WertLBE = "ID ASC"
                ABF_LBELapsRow = ABF_LBELapsRows.Select(FilterLBE, WertLBE)
                Dim alap As Integer = o
                For i = 0 To (ABF_LBELapsRow.GetUpperBound(0)) 'Anzahl der Fahrer
                    Dim SwitchLeg2 As Boolean = True
                    Select Case SwitchLeg2  'Klassen durchzählung für Fahrer
                        Case RButton1_Legende.Checked  'Startnummmer
                            Seriesname = ABF_LBELapsRow(i).Item("RaceNumber")
                        Case RButton2_Legende.Checked   'Fahrer 1. Buchstabe Nachname
                            Dim vnamec As String = Microsoft.VisualBasic.Left(ABF_LBELapsRow(i).Item("CurDriverFirstName"), 1)
                            Dim naname As String = ABF_LBELapsRow(i).Item("CurDriverLastName")
                            Seriesname = vnamec + ". " + naname
                        Case RButton3_Legende.Checked  'Fahre Vorname und Nachname
                            Dim vnamec As String = ABF_LBELapsRow(i).Item("CurDriverFirstName")
                            Dim naname As String = ABF_LBELapsRow(i).Item("CurDriverLastName")
                            Seriesname = vnamec + ". " + naname
                    End Select

                    ' The Y value is the row's rank within this lap's ID-ordered selection. The
                    ' first selected row is plotted at position 1, the second at 2, and so on.
                    ZParm3 = ZParm3 + 1
                    Dim ZParm4 As Integer = ZParm3
                    Dim XAchse As Integer = alap
                    Dim YAchse As Integer = ZParm4
                    Chart1.Series(Seriesname).Points.AddXY(XAchse, YAchse)
                Next
            End If
            y = y + 1
            If y >= DRstop Then
                Exit For
            End If
        Next

        'Rundenschrieb
        For i = 0 To (ABF_LBLinerow.GetUpperBound(0))
            ' Final pass: one point per car at X = lastlap, with Y taken from the Platz column
            ' rather than from the counted rank.
            ZParm3 = lastlap
            Dim SwitchLeg3 As Boolean = True
            Select Case SwitchLeg3  'Klassen durchzählung für Linienschrieb
                Case RButton1_Legende.Checked  'Startnummmer
                    Seriesname = ABF_LBLinerow(i).Item("RaceNumber")
                Case RButton2_Legende.Checked   'Fahrer 1. Buchstabe Nachname
                    Dim vnamec As String = Microsoft.VisualBasic.Left(ABF_LBLinerow(i).Item("CurDriverFirstName"), 1)
                    Dim naname As String = ABF_LBLinerow(i).Item("CurDriverLastName")
                    Seriesname = vnamec + ". " + naname
                Case RButton3_Legende.Checked  'Fahre Vorname und Nachname
                    Dim vnamec As String = ABF_LBLinerow(i).Item("CurDriverFirstName")
                    Dim naname As String = ABF_LBLinerow(i).Item("CurDriverLastName")
                    Seriesname = vnamec + ". " + naname
            End Select

            Dim XAchse As Integer = lastlap 'Last Runde 
            Dim YAchse As Integer = ABF_LBLinerow(i).Item("Platz") 'Platzierung
            Chart1.Series(Seriesname).Points.AddXY(XAchse, YAchse)
        Next
    End Sub
    ''' <summary>
    ''' Moves the chart's X cursor to follow the mouse. When the pointer is over a data point it
    ''' shows a hand cursor and sets that series' tooltip. The chart control replaces #VALY with the
    ''' point's Y value, which is the position.
    ''' </summary>
    Private Sub Chart1_MouseMove(sender As Object, e As MouseEventArgs) Handles Chart1.MouseMove
        Dim location As New Point(e.X, e.Y)
        Dim HittestTT As HitTestResult
        With Chart1.ChartAreas(0)
            .CursorX.Interval = 0
            .CursorX.SetCursorPixelPosition(location, True)
        End With
        HittestTT = Chart1.HitTest(e.X, e.Y)

        If HittestTT.PointIndex > -1 AndAlso Not HittestTT.ChartArea Is Nothing Then
            Cursor = Cursors.Hand
            Dim Serie As String
            Serie = HittestTT.Series.Name
            Chart1.Series(Serie).ToolTip = "Start#: " + Serie + vbLf + "Position: #VALY"
        Else
            Cursor = Cursors.Arrow
        End If
    End Sub


    ''' <summary>
    ''' Print-page handler: draws Chart1 scaled into the page's margin rectangle.
    ''' </summary>
    Private Sub pds_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim r As Rectangle = New Rectangle(ev.MarginBounds.X, ev.MarginBounds.Y, ev.MarginBounds.Width, ev.MarginBounds.Height)
        Me.Chart1.Printing.PrintPaint(ev.Graphics, r)
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        'Zoom auf die Runden halbieren
        ChartCut = True
        ErgebnisseBerechnen()

    End Sub

    Private Sub Cmb_Print_Click_1(sender As Object, e As EventArgs) Handles Cmb_Print.Click
        ChartPrinting2()
    End Sub

    Private Sub Cmb_CRefrech_Click(sender As Object, e As EventArgs) Handles Cmb_CRefrech.Click
        Chart_fill()
    End Sub
    ''' <summary>
    ''' Attaches pds_PrintPage to a new landscape PrintDocument, shows a print preview, and prints
    ''' only when the dialog returns OK.
    ''' </summary>
    Private Sub ChartPrint1()
        'Normaldruck
        Dim pd As New Printing.PrintDocument
        AddHandler pd.PrintPage, AddressOf Me.pds_PrintPage
        pd.DefaultPageSettings.Landscape = True
        Dim ppd As New PrintPreviewDialog() With {.Document = pd}
        Dim result As DialogResult = ppd.ShowDialog()

        If result = DialogResult.OK Then
            Chart1.Printing.PrintDocument.DefaultPageSettings.Landscape = True
            pd.Print()
        End If

    End Sub
    ''' <summary>
    ''' Renders the chart at its current on-screen size into a bitmap and puts that image on the
    ''' clipboard.
    ''' </summary>
    Private Sub ChartPrinting2()
        'Druckbild in die Zwischenablage
        Dim bm As New Bitmap(Chart1.Width, Chart1.Height)
        Dim dr As Rectangle = New Rectangle(0, 0, Chart1.Width, Chart1.Height) 'das wird gespeichert
        Chart1.DrawToBitmap(bm, dr)
        My.Computer.Clipboard.SetImage(bm)
    End Sub

    ''' <summary>
    ''' Copies track and session details from the first ACCLBoard row and the first ABF_LBLines row
    ''' into the header controls. It does nothing if either table is empty.
    ''' </summary>
    Private Sub TrackInfo()
        'Dtatvbles_____________________________________________________________________________________________________________________________________________________________
        Dim TBRow As DSet_LBErgebnis.ACCLBoardDataTable = DSet_LBErgebnis.ACCLBoard
        Dim TLapRow As DSet_LBErgebnis.ABF_LBLinesDataTable = DSet_LBErgebnis.ABF_LBLines
        Dim SessionTyp As String
        Dim TrackName As String
        Dim SessionName As String
        Dim RIsWet As Integer
        Dim RR As String
        Dim LapCount As Integer
        Dim TTotalR As String
        Dim BRowCount As Integer
        Dim LRowCount As Integer

        'Aktion__________________________________________________________________________________________________________________________________________________________________
        BRowCount = TBRow.Count
        LRowCount = TLapRow.Count

        If BRowCount = 0 Or LRowCount = 0 Then
            Exit Sub
        End If

        SessionTyp = TBRow(0).Item("sessionType")
        RIsWet = TBRow(0).Item("IsWetSession")
        TrackName = TBRow(0).Item("trackName")
        LapCount = TLapRow(0).Item("LapCount")
        TTotalR = TLapRow(0).Item("TTotalTime")

        SessionName = Module_Auswertung.SessionName(SessionTyp)
        RR = Module_Auswertung.WetSession(RIsWet)

        ' The track picture is loaded only when XMLTrackImageLoad reports True. The track name
        ' label is set below in either case.
        If XMLTrackImageLoad() = True Then
            TrackImageLoad(TrackName)
        End If

        Lab_Track.Text = ACCTrackName(TrackName)
        TSessionTextBox.Text = SessionName
        txt_Regenrennen.Text = RR
        txt_Runden.Text = LapCount
        txt_Rennzeit.Text = TTotalR

    End Sub

    ''' <summary>
    ''' Looks up the track's picture in TAB_ImageTrack by the mapped image name, decodes the first
    ''' matching row's base64 text into an Image, and shows it together with the display name of the
    ''' track.
    ''' </summary>
    Private Sub TrackImageLoad(ByVal TrackName As String)
        'Dtatvbles_____________________________________________________________________________________________________________________________________________________________
        Dim SImageName As String
        Dim Image64 As String = Nothing
        Dim ImageTrack As DSet_LBErgebnis.TAB_ImageTrackDataTable = DSet_LBErgebnis.TAB_ImageTrack
        Dim TImageTrack As Image
        Dim ImageRow As DataRow()
        Dim Filter As String

        SImageName = Module_Auswertung.TrackImageName(TrackName)
        Filter = "ImageName = '" + SImageName + "'"
        ImageRow = ImageTrack.Select(Filter)
        Image64 = ImageRow(0).Item("B64Code")
        TImageTrack = Module_Base64.Base64ToImage(Image64)
        Lab_Track.Text = Module_Auswertung.ACCTrackName(TrackName)
        PictureBoxTrackImage.Image = TImageTrack
    End Sub
    ''' <summary>
    ''' Shows the first three drivers in ABF_LBLines row order as the podium. Missing places show
    ''' "-", and an empty table leaves the labels unchanged.
    ''' </summary>
    Private Sub Platzierung()
        Dim LTable As DSet_LBErgebnis.ABF_LBLinesDataTable = DSet_LBErgebnis.ABF_LBLines
        Dim LRowCount As Integer = LTable.Count

        If LRowCount = 1 Then
            Dim P1 As String = LTable(0).Item("CurDriverFirstName") & " " & LTable(0).Item("CurDriverLastName")
            Lab_PLatz1.Text = P1
            Lab_PLatz2.Text = "-"
            Lab_PLatz3.Text = "-"
        ElseIf LRowCount = 2 Then
            Dim P1 As String = LTable(0).Item("CurDriverFirstName") & " " & LTable(0).Item("CurDriverLastName")
            Dim P2 As String = LTable(1).Item("CurDriverFirstName") & " " & LTable(1).Item("CurDriverLastName")
            Lab_PLatz1.Text = P1
            Lab_PLatz2.Text = P2
            Lab_PLatz3.Text = "-"
        ElseIf LRowCount >= 3 Then
            Dim P1 As String = LTable(0).Item("CurDriverFirstName") & " " & LTable(0).Item("CurDriverLastName")
            Dim P2 As String = LTable(1).Item("CurDriverFirstName") & " " & LTable(1).Item("CurDriverLastName")
            Dim P3 As String = LTable(2).Item("CurDriverFirstName") & " " & LTable(2).Item("CurDriverLastName")
            Lab_PLatz1.Text = P1
            Lab_PLatz2.Text = P2
            Lab_PLatz3.Text = P3
        End If
    End Sub
    ''' <summary>
    ''' Sorts all line rows by BestLap ascending, using an empty filter so no rows are excluded. It
    ''' then shows the formatted TBestLap text and the driver of the smallest value.
    ''' </summary>
    Private Sub BesteRunde()

        Dim TBestenRow As DSet_LBErgebnis.ABF_LBLinesDataTable = DSet_LBErgebnis.ABF_LBLines
        Dim BRunde As String
        Dim Fahrer As String
        Dim RowBRS As DataRow()
        Dim Wert As String
        If TBestenRow.Count = 0 Then
            Exit Sub
        End If
        Wert = "BestLap ASC"
        RowBRS = TBestenRow.Select("", Wert)
        BRunde = RowBRS(0).Item("TBestLap")
        Fahrer = RowBRS(0).Item("CurDriverFirstName") & " " & RowBRS(0).Item("CurDriverLastName")
        txt_WertBesteRunde.Text = BRunde
        txt_NameBRunde.Text = Fahrer
    End Sub


    ''' <summary>
    ''' Reads row 0 of each sector table, which Sektor1–Sektor3 filled in ranked order. A sector
    ''' table with no rows leaves its two text boxes unchanged.
    ''' </summary>
    Private Sub BesteSektoren()
        Dim BesteSektor1 As String
        Dim BesteSektor2 As String
        Dim BesteSektor3 As String
        Dim FSektor1 As String = Nothing
        Dim FSektor2 As String = Nothing
        Dim FSektor3 As String = Nothing

        Dim Sektor1Row As DSet_LBErgebnis.TAB_Sektor1DataTable = DSet_LBErgebnis.TAB_Sektor1
        Dim Sektor2Row As DSet_LBErgebnis.TAB_Sektor2DataTable = DSet_LBErgebnis.TAB_Sektor2
        Dim Sektor3Row As DSet_LBErgebnis.TAB_Sektor3DataTable = DSet_LBErgebnis.TAB_Sektor3
        Dim CountS1 As Integer
        Dim CountS2 As Integer
        Dim CountS3 As Integer

        CountS1 = Sektor1Row.Count
        CountS2 = Sektor2Row.Count
        CountS3 = Sektor3Row.Count

        If CountS1 > 0 Then
            BesteSektor1 = Sektor1Row(0).Item("TBestSplit")
            FSektor1 = Sektor1Row(0).Item("Driver")
            txt_WertSektor1.Text = BesteSektor1
            txt_NameSektor1.Text = FSektor1
        End If
        If CountS2 > 0 Then
            BesteSektor2 = Sektor2Row(0).Item("TBestSplit")
            FSektor2 = Sektor2Row(0).Item("Driver")
            txt_WertSektor2.Text = BesteSektor2
            txt_NameSektor2.Text = FSektor2
        End If
        If CountS3 > 0 Then
            BesteSektor3 = Sektor3Row(0).Item("TBestSplit")
            FSektor3 = Sektor3Row(0).Item("Driver")
            txt_WertSektor3.Text = BesteSektor3
            txt_NameSektor3.Text = FSektor3
        End If

    End Sub

    ''' <summary>
    ''' Picks the row with the highest Kons value and shows it with two decimals, for example
    ''' 3.14159 as "3.14" and 0.5 as "0.50".
    ''' </summary>
    Private Sub konstant()
        Dim ABF_Const As DSet_LBErgebnis.ABF_KonsiDataTable = DSet_LBErgebnis.ABF_Konsi
        Dim constfirst As String
        Dim fahrer As String
        Dim filter As String
        Dim constsrow As DataRow()
        Dim constant As Double
        If ABF_Const.Count = 0 Then
            Exit Sub
        End If
        filter = "Kons DESC"
        constsrow = ABF_Const.Select("", filter)
        constant = constsrow(0).Item("Kons")
        fahrer = constsrow(0).Item("CurDriverFirstName") & " " & constsrow(0).Item("CurDriverLastName")
        txt_WertKonstant.Text = Format(constant, "##0.00")
        txt_NameKonstant.Text = fahrer
    End Sub


    ''' <summary>
    ''' Shows the Runden value and the driver name from the first ABF_Lead row without sorting, so
    ''' it relies on the order that table was filled in.
    ''' </summary>
    Private Sub BestLeader()
        Dim FADatatable As DSet_LBErgebnis.ABF_LeadDataTable = DSet_LBErgebnis.ABF_Lead
        Dim FzeitL As String
        Dim FL As String
        'Abfrage Fastest lap__________________________________________________________________________________________________________________________________________________________
        If FADatatable.Count = 0 Then
            Exit Sub
        End If
        FzeitL = FADatatable(0).Item("Runden")
        FL = FADatatable(0).Item("CurDriverFirstName") & " " & FADatatable(0).Item("CurDriverLastName")

        txt_WertFRunden.Text = FzeitL
        txt_NameFRunden.Text = FL
    End Sub
    Private Sub Cmb_PictureSave_Click(sender As Object, e As EventArgs) Handles Cmb_PictureSave.Click
        Dim DlgSave As New SaveFileDialog() 'Filedialog erstellen
        DlgSave.FileName = "ACCSM_Chart" 'Defaultname
        DlgSave.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures 'Defaultverzeichnis: Eigene Bilder
        DlgSave.Filter = "Bitmap (*.BMP)|*.bmp|JPEG (*.JPG)|*.jpg|PNG (*.PNG)|*.png"
        ' FilterIndex is 1-based, so 2 preselects JPEG.
        DlgSave.FilterIndex = 2
        DlgSave.RestoreDirectory = True
        DlgSave.CheckPathExists = True

        If DlgSave.ShowDialog() = DialogResult.OK Then ' Dateiname festlegen
            Dim Parts As New Pfadteile
            Parts = PfadZerlegen(DlgSave.FileName)

            ' The format follows the extension returned by PfadZerlegen. Any extension other than
            ' the three listed shows a message and saves nothing.
            Select Case Parts.Erweiterung
                Case "bmp"
                    Chart1.SaveImage(DlgSave.FileName, ChartImageFormat.Bmp)
                Case "jpg"
                    Chart1.SaveImage(DlgSave.FileName, ChartImageFormat.Jpeg)
                Case "png"
                    Chart1.SaveImage(DlgSave.FileName, ChartImageFormat.Png)
                Case Else
                    MessageBox.Show(My.Resources.Resources_Lang.fileimage, "ACC-ServerManager")
            End Select
        End If
    End Sub


End Class
End Namespace
