' Builds a race-result evaluation form and manages the track image table in its dataset. On load,
' every table adapter fills its dataset table, and then the evaluation routines run in a fixed
' order. The image table is loaded from TBImage.xml in the application folder only while it is
' empty. A button rebuilds that table from one text file per track and saves it as XML.
Namespace AccServerManagerVX
Partial Public Class Form_LBGAuswertung
    Inherits System.Windows.Forms.Form

    Private Sub Form_LBGAuswertung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ABF_TrackinfoTA.Fill(Me.DSet_LBErgebnis.ABF_Trackinfo)
        Me.ABF_PostPenaltisTA.Fill(Me.DSet_LBErgebnis.ABF_PostPenaltis)
        Me.ABF_PenaltisTA.Fill(Me.DSet_LBErgebnis.ABF_Penaltis)
        Me.ABF_LeadTaA.Fill(Me.DSet_LBErgebnis.ABF_Lead)
        Me.ABF_KonsiTA.Fill(Me.DSet_LBErgebnis.ABF_Konsi)
        Me.ABF_LBELapsTA.Fill(Me.DSet_LBErgebnis.ABF_LBELaps)
        Me.ABF_LBLinesTA.Fill(Me.DSet_LBErgebnis.ABF_LBLines)
        Me.ACCLBoardTA.Fill(Me.DSet_LBErgebnis.ACCLBoard)
        Me.ChartCut = False
        ErgebnisseBerechnen()
        Platzierung()
        TrackInfo()
        BesteRunde()
        BesteSektoren()
        konstant()
        BestLeader()
        ' The main form's TimerDiag1 is switched off only after all evaluation steps have
        ' finished.
        My.Forms.Frm_Main.TimerDiag1.Enabled = False


    End Sub

    Private Function XMLTrackImageLoad() As Boolean
        ' Lade die Image in die Tabelle falls kein Eintrag vorhanden
        Dim TAB_ImageTrack = Me.DSet_LBErgebnis.TAB_ImageTrack
        ' Existing rows are kept: the file is read only when the table has no rows, so repeated
        ' calls never append duplicates.
        Dim X As Integer = TAB_ImageTrack.Count
        Dim FPath = GlobalV.GlobAppPfad & "\TBImage.xml"
        If X = 0 Then
            ' Only a FileAction result of 1 counts as present; any other value shows the message
            ' and returns False.
            If Module_Datei.FileAction(FPath, "exist") = 1 Then
                TAB_ImageTrack.ReadXml(FPath)
            Else
                MessageBox.Show("TBImage.xml - " & My.Resources.Resources_Lang.filenoexist, "ACC-ServerManager")
                Return False
            End If
        End If
        Return True
    End Function


    Private Sub Form_LBGAuswertung_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
        ' Enforces a minimum size, so a resize to 1200×700 snaps back to 1400×820.
        If Me.Height <= 820 Then
            Me.Height = 820
        End If
        If Me.Width <= 1400 Then
            Me.Width = 1400
        End If
    End Sub

    Public Sub ErgebnisseBerechnen()

        ' The three sector steps run before Chart_fill, keeping this order.
        Sektor1()
        Sektor2()
        Sektor3()
        Chart_fill()

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim TAB_ImageTrack = Me.DSet_LBErgebnis.TAB_ImageTrack

        Dim tstfile As String
        Dim tst As String
        Dim cz As Integer
        Dim filetxt As String
        Dim TrackPath As String
        Dim TrackList() As String
        ' Each name serves as both the file name and the ImageName value, e.g. "Spa" reads Spa.txt
        ' from TrackPath.
        TrackList = {"Barcelona", "Brands_Hatch", "Hungaroring", "Imola", "Kyalami", "Laguna_Seca", "Misano", "Monza", "Mount_Panorama", "Nurburgring", "Paul_Ricard", "Silverstone", "Spa", "Suzuka", "Zandfoort", "Zolder", "Donington_Park", "Oulton_Park", "Snetterton_300", "COTA", "Indianapolis", "Watkins_Glen", "Valencia"}
        filetxt = ".txt"
        TrackPath = "D:\GrafikRennstrecken\"
        ' Clearing first means the written XML holds only the rows from this run.
        TAB_ImageTrack.Clear()
        ' Every file must exist: ReadAllText throws on a missing one, the loop stops, no XML is
        ' written and the table is reloaded from the saved TBImage.xml.
        Try
        For cz = 0 To TrackList.GetUpperBound(0)
            tst = TrackList(cz)
            tstfile = TrackPath & tst & filetxt
            ' The file text is stored unchanged in B64Code, without decoding.
            Dim strBase64Code As String = My.Computer.FileSystem.ReadAllText(tstfile)
            Dim lRow As DataRow = TAB_ImageTrack.NewRow
            lRow("ImageName") = TrackList(cz)
            lRow("B64Code") = strBase64Code
            TAB_ImageTrack.Rows.Add(lRow)
        Next

        Dim filename As String
        filename = "D:\GrafikRennstrecken\TBImage.xml"
        ' The XML goes to TrackPath, whereas XMLTrackImageLoad reads it from GlobalV.GlobAppPfad.
        TAB_ImageTrack.WriteXml(filename)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ACC-ServerManager")
            ' The clear must come first, because XMLTrackImageLoad reads only into an empty table
            ' and would otherwise keep the partial rows.
            TAB_ImageTrack.Clear()
            XMLTrackImageLoad()
        End Try

    End Sub
End Class
End Namespace
