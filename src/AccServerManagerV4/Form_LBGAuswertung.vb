' Loads the leaderboard result tables into the shared DSet_LBErgebnis dataset through their table
' adapters, then runs a fixed chain of evaluation routines (sector times, chart, placings, track
' info, best lap, best sectors, consistency, leader) that work on that dataset. A separate button
' routine builds the track image table from one text file per track name and writes it out as XML.
' XMLTrackImageLoad fills the same table from TBImage.xml under the application path, but only
' while the table is empty. Resizing holds the window at a minimum of 1400 by 820.
Namespace AccServerManagerV4
Partial Public Class Form_LBGAuswertung
    Inherits System.Windows.Forms.Form

    Friend WithEvents GapDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents BestSplitDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents PlatzDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RaceNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverKurzDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverFirstNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverLastNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FahrzeugDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents TLastLapDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TBestLapDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TTotalTimeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TGapDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FahrerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MissingMPitstopDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PlatzDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents RaceNumberDataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverKurzDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverFirstNameDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverLastNameDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents KonsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RundenDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RaceNumberDataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverKurzDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverFirstNameDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverLastNameDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents FahrzeugDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents Cmb_PictureSave As Button
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents RaceNumberDataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverKurzDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverFirstNameDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverLastNameDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents ReasonDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PenaltyDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ViolationInLapDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ClearedInLapDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PenaltyValueDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RaceNumberDataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverKurzDataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverFirstNameDataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverLastNameDataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents ReasonDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents PenaltyDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents PenaltyValueDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ViolationInLapDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ClearedInLapDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Every adapter fills its table before any evaluation runs, because the routines below read
    ''' from DSet_LBErgebnis. ChartCut is reset to False before ErgebnisseBerechnen, which ends in
    ''' Chart_fill, so each load starts the chart in that state.
    ''' </summary>
    Private Sub Form_LBGAuswertung_Load(sender As Object, e As EventArgs)
        Me.ABF_TrackinfoTA.Fill(Me.DSet_LBErgebnis.ABF_Trackinfo)
        Me.ABF_PostPenaltisTA.Fill(Me.DSet_LBErgebnis.ABF_PostPenaltis)
        Me.ABF_PenaltisTA.Fill(Me.DSet_LBErgebnis.ABF_Penaltis)
        Me.ABF_LeadTaA.Fill(Me.DSet_LBErgebnis.ABF_Lead)
        Me.ABF_KonsiTA.Fill(Me.DSet_LBErgebnis.ABF_Konsi)
        Me.ABF_LBELapsTA.Fill(Me.DSet_LBErgebnis.ABF_LBELaps)
        Me.ABF_LBLinesTA.Fill(Me.DSet_LBErgebnis.ABF_LBLines)
        Me.ACCLBoardTA.Fill(Me.DSet_LBErgebnis.ACCLBoard)
        ChartCut = False
        ErgebnisseBerechnen()
        Platzierung()
        TrackInfo()
        BesteRunde()
        BesteSektoren()
        konstant()
        BestLeader()
        ' The diagnostics timer on Frm_Main is switched off only after all tables are filled and
        ' evaluated.
        Frm_Main.TimerDiag1.Enabled = False
    End Sub

    ''' <summary>
    ''' TrackImage beschreiben
    ''' </summary>
    ''' <returns></returns>
    Private Function XMLTrackImageLoad() As Boolean
        ' Returns True when the table already holds rows or the XML was read. Returns False only
        ' when the table is empty and the file is reported missing. An already filled table is
        ' never reread.
        Dim dt As DSet_LBErgebnis.TAB_ImageTrackDataTable = Me.DSet_LBErgebnis.TAB_ImageTrack
        Dim z As Integer = dt.Count
        Dim Pfad As String = GlobAppPfad & "\" & "TBImage.xml"
        Dim antwort As Integer

        If z = 0 Then
            ' Only an answer of 1 counts as existing. Any other value from FileAction takes the
            ' missing-file branch.
            antwort = FileAction(Pfad, "exist")

            If antwort = 1 Then    'Wenn Existiert
                'XML einlesen >> DataTable
                dt.ReadXml(Pfad)
            Else
                ' The table stays empty here, so a later call checks for the file again.
                MessageBox.Show("TBImage.xml" & " - " & My.Resources.Resources_Lang.filenoexist, "ACC-ServerManager")
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Clamps the size after each change. For example, dragging to 1200 by 900 resets the width to
    ''' 1400 and leaves the height at 900. Exactly 820 or 1400 is also assigned again, which changes
    ''' nothing.
    ''' </summary>
    Private Sub Form_LBGAuswertung_SizeChanged(sender As Object, e As EventArgs)
        If Me.Height <= 820 Then Me.Height = 820
        If Me.Width <= 1400 Then Me.Width = 1400
    End Sub

    ''' <summary>
    ''' The three sector routines run before Chart_fill, in this order. Platzierung and the other
    ''' display routines in the load handler run only after all four.
    ''' </summary>
    Sub ErgebnisseBerechnen()
        Call Sektor1()
        Call Sektor2()
        Call Sektor3()
        Call Chart_fill()
    End Sub


    ''' <summary>
    ''' BTN Funktion >> TrackImage XML schreiben
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim TrackListeText() As String
        Dim TrackTabel As DSet_LBErgebnis.TAB_ImageTrackDataTable = Me.DSet_LBErgebnis.TAB_ImageTrack
        Dim Text As String
        Dim zeilenNeu As DataRow
        Dim variabel, DateiName, Weg, Datei As String
        Dim LB As String
        Dim Zähler As Integer

        ' Each entry is used both as the file name base and as the stored ImageName. The spelling,
        ' e.g. "Zandfoort", must match the text file's name exactly.
        TrackListeText = {"Barcelona", "Brands_Hatch", "Hungaroring", "Imola", "Kyalami", "Laguna_Seca", "Misano", "Monza", "Mount_Panorama", "Nurburgring", "Paul_Ricard",
            "Silverstone", "Spa", "Suzuka", "Zandfoort", "Zolder", "Donington_Park", "Oulton_Park", "Snetterton_300"}
        Datei = ".txt"
        ' The source folder is fixed, unlike XMLTrackImageLoad, which reads TBImage.xml from
        ' GlobAppPfad.
        Weg = "D:\GrafikRennstrecken\"   'Pfad in Var
        'Tabelle leeren
        TrackTabel.Clear()
        Try


        ' GetUpperBound(0) is 18 for the 19 names, so the loop runs from index 0 through 18 and
        ' reads one file per track.
        For Zähler = 0 To TrackListeText.GetUpperBound(0)     'Mittels Schleife alle Datein durchgehen
            'Pfad Variabel Bilden
            variabel = TrackListeText(Zähler)
            ' Example: index 12 gives "Spa", so the file read is D:\GrafikRennstrecken\Spa.txt.
            DateiName = Weg & variabel & Datei

            ' A missing or unreadable file throws here and stops the loop. The table is then
            ' reloaded from the saved TBImage.xml and no XML is written.
            Text = My.Computer.FileSystem.ReadAllText(DateiName)

            zeilenNeu = TrackTabel.NewRow()

            zeilenNeu.Item("ImageName") = TrackListeText(Zähler)
            ' The file text is stored exactly as read. Nothing here decodes or checks it.
            zeilenNeu.Item("B64Code") = Text


            TrackTabel.Rows.Add(zeilenNeu)

        Next

        ' The XML is written back into the same source folder the text files came from, not to the
        ' GlobAppPfad location that XMLTrackImageLoad reads.
        LB = "D:\GrafikRennstrecken\TBImage.xml"
        TrackTabel.WriteXml(LB)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ACC-ServerManager")
            ' Clearing removes the rows added before the failure. XMLTrackImageLoad then sees a
            ' count of 0 and reloads the table; without this step its empty check would skip the
            ' reload and keep the partial rows.
            TrackTabel.Clear()
            XMLTrackImageLoad()
        End Try
    End Sub

End Class
End Namespace
