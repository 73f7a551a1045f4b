' Validation and utility helpers for a Windows Forms program. They make sure the working folders
' exist, check numeric text against fixed ranges, and walk control trees recursively to detect
' edits, mark empty text boxes orange, or flip Enabled on controls whose Tag matches. They also
' check DataGridView rows for missing values and produce random and time-based numbers. The tree
' walkers only ever set the shared flags GlobTxtChanged, GlobCtrlCheck and GlobTxtFail to True, so
' callers must reset them before a check and read them afterwards. CanUndoReset is meant to run
' before DoToAllControls, so that a later CanUndo reflects edits made since the reset.
Namespace AccServerManagerVX
Module Check

#Region "Datei-, Verzeichnispfade prüfen"

    ''' <summary>
    ''' Verzeichnispfad überprüfen. Ist er nicht vorhanden, wird er erzeugt.
    ''' </summary>
    Public Sub TestDateipfade()
        ' Each folder is first checked with DirAction's "exist" command and, only when that
        ' returns False, requested with "create". GlobPfad comes first because the last two
        ' folders are built as subfolders of it.
        If (DirAction(GlobPfad, "exist") = False) Then
            DirAction(GlobPfad, "create")
        End If

        If (DirAction(GlobSettingPfad, "exist") = False) Then
            DirAction(GlobSettingPfad, "create")
        End If

        If (DirAction(GlobAccServerPfad, "exist") = False) Then
            DirAction(GlobAccServerPfad, "create")
        End If

        If (DirAction(GlobAutostartSettingPfad, "exist") = False) Then
            DirAction(GlobAutostartSettingPfad, "create")
        End If
        If (DirAction(GlobCarLiverySettings, "exist") = False) Then
            DirAction(GlobCarLiverySettings, "create")
        End If
        If (DirAction(GlobACCLoggingPfad, "exist") = False) Then
            DirAction(GlobACCLoggingPfad, "create")
        End If

        Dim EingangslistenPath = GlobPfad & "\Eingangslisten"
        If (DirAction(EingangslistenPath, "exist") = False) Then
            DirAction(EingangslistenPath, "create")
        End If

        Dim Bopfad = GlobPfad & "\Boplisten"
        If (DirAction(Bopfad, "exist") = False) Then
            DirAction(Bopfad, "create")
        End If
    End Sub


#End Region

    ''' <summary>
    ''' Form01 -> Balance of Performance
    ''' </summary>
    Public Function Form01test(zWert As String) As Boolean
        ' The empty-string test comes before IsNumeric, so blank input gets the same message as
        ' non-numeric input. The range check below is inclusive: "0" and "1" pass, while "1.5"
        ' shows the message and returns False.
        If zWert = "" OrElse Not IsNumeric(zWert) Then
            MsgBox(My.Resources.Resources_Lang.numbers0to1)
            Return False
        Else
            ' CDbl throws on text that is not a number. Empty and non-numeric text is caught before it.
            Dim nzWert As Double = CDbl(zWert)
            If (nzWert < 0.0 Or nzWert > 1.0) Then
                MsgBox(My.Resources.Resources_Lang.numbers0to1)
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Form02 -> Balance of Performance
    ''' </summary>
    Public Function Form02test(zWert As String) As Boolean
        ' Same pattern as Form01test, with an inclusive range of 0 to 100. For example, "100"
        ' passes and "100.1" fails.
        If zWert = "" OrElse Not IsNumeric(zWert) Then
            MsgBox(My.Resources.Resources_Lang.numbers0to100)
            Return False
        Else
            Dim nzWert As Double = CDbl(zWert)
            If (nzWert < 0.0 Or nzWert > 100) Then
                MsgBox(My.Resources.Resources_Lang.numbers0to100)
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Form03 -> Balance of Performance
    ''' </summary>
    Public Function Form03test(zWert As String) As Boolean
        ' The lower bound here is -1, so "-1" is accepted and "-1.5" is rejected. The upper bound
        ' 99 is inclusive.
        If zWert = "" OrElse Not IsNumeric(zWert) Then
            MsgBox(My.Resources.Resources_Lang.numbers_1to99)
            Return False
        Else
            Dim nzWert As Double = CDbl(zWert)
            If (nzWert < -1.0 Or nzWert > 99) Then
                MsgBox(My.Resources.Resources_Lang.numbers_1to99)
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Same pattern, with an inclusive range of 0 to 10.
    ''' </summary>
    Public Function Form04test(zWert As String) As Boolean
        If zWert = "" OrElse Not IsNumeric(zWert) Then
            MsgBox(My.Resources.Resources_Lang.numbers0to10)
            Return False
        Else
            Dim nzWert As Double = CDbl(zWert)
            If (nzWert < 0.0 Or nzWert > 10) Then
                MsgBox(My.Resources.Resources_Lang.numbers0to10)
                Return False
            End If
        End If
        Return True
    End Function

#Region "TB und NUD"

    ''' <summary>
    ''' Child containers are searched before the control itself is examined. The exact type
    ''' comparison means only plain TextBox instances count, not subclasses. CanUndo is True once a
    ''' box has been edited since its last ClearUndo, so a matching Tag plus CanUndo marks the form
    ''' as changed. The flag is never set back to False here.
    ''' </summary>
    Public Sub DoToAllControls(ByVal m_Control As Control, ByVal TagName As String)
        For Each c As Control In m_Control.Controls
            If (c.Controls.Count > 0) Then
                DoToAllControls(c, TagName)
            End If
            'DIE TEXTBOXEN BESCHAFFEN
            If c.GetType().Equals(GetType(TextBox)) Then
                Dim tb As TextBox = CType(c, TextBox)
                If tb.CanUndo = True And tb.Tag = TagName Then

                    GlobTxtChanged = True
                    Console.WriteLine("Text in Textbox Control  " & c.Name & " geändert.")
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Undo-Reset für die Textboxen -> Undo soll das InitialImage wieder herstellen, keinen buffer haben. 
    ''' </summary>
    ''' <param name="p_Control"></param>
    Public Sub CanUndoReset(ByVal p_Control As Control)
        ' Clearing the undo buffer of every TextBox in the tree makes CanUndo False until the next
        ' edit. DoToAllControls relies on this to tell user changes apart from loaded values.
        For Each c As Control In p_Control.Controls
            If (c.Controls.Count > 0) Then
                CanUndoReset(c)
            End If
            'DIE TEXTBOXEN BESCHAFFEN
            If c.GetType().Equals(GetType(TextBox)) Then
                Dim tb As TextBox = CType(c, TextBox)
                If tb.CanUndo Then
                    Console.WriteLine("Textbox Control  " & c.Name & " Undo-Reset")
                    tb.ClearUndo()
                End If
            End If
        Next
        Return
    End Sub

    ''' <summary>
    ''' Kein Text in der Textbox? dann Orange einfärben. else beim Datensatz auf White färben. | GlobCtrlCheck -> Im Private (calling Sub) deklarieren als Return bool und Abfragen.  
    ''' </summary>
    ''' <param name="m_Control"></param>
    Public Sub DoToAllControlsCheck(ByVal m_Control As Control)
        ' Only enabled boxes tagged "save" count. Exit Sub ends just the current recursive call:
        ' boxes already visited at this level turn White, later ones at this level are not
        ' recoloured, and a caller higher in the recursion carries on with its own remaining
        ' controls. GlobCtrlCheck is only ever set to True here, so the caller must clear it
        ' beforehand.
        For Each c As Control In m_Control.Controls
            If (c.Controls.Count > 0) Then
                DoToAllControlsCheck(c)
            End If
            'DIE TEXTBOXEN BESCHAFFEN
            If c.GetType().Equals(GetType(TextBox)) Then
                Dim tb As TextBox = CType(c, TextBox)

                If tb.Text = "" And tb.Tag = "save" And tb.Enabled Then

                    tb.BackColor = Color.Orange
                    GlobCtrlCheck = True
                    Console.WriteLine(" Kein Text in Textbox Control  " & c.Name)
                    Exit Sub
                Else
                    tb.BackColor = Color.White
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Unlike DoToAllControlsCheck, this loop keeps going after an empty box, so every empty
    ''' enabled box with the given Tag turns orange. The function result is True only for a hit
    ''' directly inside m_Control, because the recursive call's return value is discarded.
    ''' GlobTxtFail is set at any depth, so it covers nested containers.
    ''' </summary>
    Public Function CheckTextboxControl(ByVal m_Control As Control, ByVal TagName As String) As Boolean
        For Each c As Control In m_Control.Controls
            If (c.Controls.Count > 0) Then
                CheckTextboxControl(c, TagName)
            End If

            'DIE TEXTBOXEN BESCHAFFEN
            If c.GetType().Equals(GetType(TextBox)) Then
                Dim tb As TextBox = CType(c, TextBox)

                If tb.Text = "" And tb.Tag = TagName And tb.Enabled Then

                    tb.BackColor = Color.Orange
                    Console.WriteLine(" Kein Text in Textbox Control  " & c.Name)
                    CheckTextboxControl = True
                    GlobTxtFail = True
                Else
                    tb.BackColor = Color.White
                End If
            End If
        Next
    End Function

#End Region

#Region "Neues Projekt -> ACC_Liste"

    ''' <summary>
    ''' Returns True at the first row where any of columns 0 to 3 holds DBNull or matches the
    ''' empty-string test, and returns False for a grid with no rows.
    ''' </summary>
    Public Function FahrerCheck(FLIst As DataGridView) As Boolean
        For Each dr As DataGridViewRow In FLIst.Rows
            For i As Integer = 0 To 3 'die Spalte erhoehen
                If IsDBNull(dr.Cells(i).Value) OrElse dr.Cells(i).Value Is "" Then
                    Return True
                End If
            Next
        Next
        Return False
    End Function

    Public Function TeamCheck(ELIst As DataGridView) As Boolean
        For Each dr As DataGridViewRow In ELIst.Rows
            For i As Integer = 0 To 2 'die Spalte erhoehen
                ' Convert.ToString maps both Nothing and DBNull to an empty string, so a single
                ' comparison catches every missing value in columns 0 to 2.
                Dim cellText As String = Convert.ToString(dr.Cells(i).Value)
                If cellText = "" Or cellText Is Nothing Then
                    Return True
                End If
            Next
        Next
        Return False
    End Function

    ''' <summary>
    ''' Only column 5 of each row is inspected, using the same DBNull and empty-string test as
    ''' FahrerCheck.
    ''' </summary>
    Public Function ElistTeamCheck(ELIst As DataGridView) As Boolean
        For Each dr As DataGridViewRow In ELIst.Rows
            Dim i As Integer = 5 'die Spalte erhoehen
            If IsDBNull(dr.Cells(i).Value) OrElse dr.Cells(i).Value Is "" Then
                Return True
            End If
        Next
        Return False
    End Function

    Public Function ElistCheck() As Boolean
        Return False
    End Function


#End Region

#Region "weitere Checks"

    ''' <summary>
    '''  Fehler wäre es wenn die Zeiten nicht ausgefüllt werden oder in den Cells 0,1 keine richigen Angaben enthält
    ''' </summary>
    Public Function EventsCheck() As Boolean
        ' The localized resource strings are compared against the cell contents, so the grid must
        ' hold text in the current UI language. strMo holds the Sunday text.
        Dim strFr = My.Resources.Resources_Lang.friday
        Dim strSa = My.Resources.Resources_Lang.saturday
        Dim strMo = My.Resources.Resources_Lang.sunday
        Dim strPraktice = My.Resources.Resources_Lang.practice
        Dim strQualy = My.Resources.Resources_Lang.qualifying
        Dim strRace = My.Resources.Resources_Lang.race
        Dim wert As Integer
        ' A True result means an invalid row was found, and the check stops at the first such row.
        ' Each row must have columns 0 to 4 filled, a session name in column 0 and a day name in
        ' column 1.
        For Each row As DataGridViewRow In Form_Server.Grid_Events.Rows
            For i As Integer = 0 To 4 'die Spalte erhoehen
                If IsDBNull(row.Cells(i).Value) Then
                    Return True
                End If
            Next

            If row.Cells(0).Value <> strPraktice And row.Cells(0).Value <> strQualy And row.Cells(0).Value <> strRace Then
                Return True
            End If

            If row.Cells(1).Value <> strFr And row.Cells(1).Value <> strSa And row.Cells(1).Value <> strMo And Not IsDBNull(row.Cells(1).Value) Then
                Return True
            End If

            '##Muster##########
            For i As Integer = 2 To 4 'die Spalte erhoehen
                'und die Werte überprüfen.  #nur hoch oder tiefstellige zeichen zulassen
                wert = Asc(row.Cells(i).Value)
                If wert < 48 Or wert > 57 Then
                    Return True
                End If
            Next
            '##Muster##########
        Next
        Return False
    End Function

    Public Function DataGridZeroCellCheck(DGV As DataGridView) As Boolean 'Prüfen ob das Datagrid leer ist. wenn leer dann True
        ' Rows.Count is turned into a string and implicitly back into an Integer. A grid that
        ' shows the new-row placeholder counts that row, so it reports as not empty.
        Dim anz As Integer = DGV.Rows.Count.ToString
        If anz > 0 Then
            Return False
        Else
            Return True
        End If
    End Function

#End Region

#Region "Button-,Textbox enable"

    ''' <summary>
    ''' Each call flips Enabled on every Button whose Tag matches, at any depth, so calling it twice
    ''' restores the original state. Buttons with another Tag are left alone.
    ''' </summary>
    Public Function AllButtonEnable(ByVal m_Control As Control, ByVal Tag As String) As Boolean
        For Each c As Control In m_Control.Controls
            If (c.Controls.Count > 0) Then
                AllButtonEnable(c, Tag)
            End If

            If c.GetType().Equals(GetType(Button)) Then
                Dim btn As Button = CType(c, Button)

                If btn.Enabled = True And btn.Tag = Tag Then
                    btn.Enabled = False
                ElseIf btn.Enabled = False And btn.Tag = Tag Then
                    btn.Enabled = True
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Same toggle as AllButtonEnable, applied to plain TextBox controls with the given Tag.
    ''' </summary>
    Public Function AllTextBoxEnable(ByVal m_Control As Control, ByVal Tag As String) As Boolean
        For Each c As Control In m_Control.Controls
            If (c.Controls.Count > 0) Then
                AllTextBoxEnable(c, Tag)
            End If

            If c.GetType().Equals(GetType(TextBox)) Then
                Dim tb As TextBox = CType(c, TextBox)

                If tb.Enabled = True And tb.Tag = Tag Then
                    tb.Enabled = False
                ElseIf tb.Enabled = False And tb.Tag = Tag Then
                    tb.Enabled = True
                End If
            End If
        Next
    End Function

    Public Function AllEnable(ByVal m_Control As Control, ByVal Tag As String) As Boolean
        For Each c As Control In m_Control.Controls
            If (c.Controls.Count > 0) Then
                ' Nested containers are searched the same way, so their NumericUpDown controls
                ' are toggled too.
                AllEnable(c, Tag)
            End If

            ' Only NumericUpDown controls are toggled here. Buttons and text boxes have their own
            ' functions.
            If c.GetType().Equals(GetType(NumericUpDown)) Then
                Dim nud As NumericUpDown = CType(c, NumericUpDown)

                If nud.Enabled = True And nud.Tag = Tag Then
                    nud.Enabled = False
                ElseIf nud.Enabled = False And nud.Tag = Tag Then
                    nud.Enabled = True
                End If
            End If
        Next
    End Function

#End Region

#Region "andere Funktionen"

    ''' <param name="stellen">Anzahl der Nachkommastellen</param>
    Public Function Stdate(stellen As Integer) As Double
        ' Returns the elapsed fraction of the current year multiplied by 1000 and rounded to
        ' stellen decimals. For example, noon on the first day of a 365-day year gives (0 + 0.5) /
        ' 365 * 1000 ≈ 1.3699, which is 1.37 when stellen is 2.
        Dim MST = My.Computer.Clock.LocalTime

        ' The divisor becomes 366 only when Date.IsLeapYear returns True for the year value passed
        ' below.
        Dim SchaltjahrZahl As Integer = 365
        If (Date.IsLeapYear(MST.Year + 364) = True) Then
            SchaltjahrZahl = 366
        End If
        Dim Versatz = 1000
        Dim Jahr = (MST.Year - 1959) * Versatz

        Return Math.Round((MST.DayOfYear - 1 + MST.Hour / 24.0 + MST.Minute / 1440.0 + MST.Second / 86400.0) / SchaltjahrZahl * Versatz, stellen)
    End Function

    Public Function ZufallGenerator() As Integer
        Dim Ergebnis As Integer
        Randomize()
        ' Rnd returns a value in [0, 1), so 6 * Rnd() + 1 truncated by Int gives a whole number
        ' from 1 to 6. Randomize reseeds from the system timer on every call.
        Ergebnis = CInt(Int((6 * Rnd()) + 1))
        Return Ergebnis
    End Function

    Public Function TBZufallszahl(ByVal DBTable As DataTable, ByVal TabellenWert As String) As Integer
        Dim zahl2 As Integer
        Randomize()
        ' zahl2 lies between 1 and 10000.
        zahl2 = CInt(Int((10000 * Rnd()) + 1))  'Dem Wert a die nächste Multiplikation überlassen
        Randomize()
        ' The two numbers are joined as text rather than added, and the result is parsed back. For
        ' example, a prefix of 42 and zahl2 of 7 give "427", which becomes 427. The largest
        ' result, "100010000", still fits in an Integer.
        Dim randomNumber As Integer = CInt(CInt(Int((1000 * Rnd()) + 1)) & CInt(zahl2))
        Dim tmpCompare As String
        ' Every row's value in the TabellenWert column is parsed with CDbl, which throws on an
        ' empty or non-numeric cell. When a drawn number is already present, the function calls
        ' itself to draw a fresh one, so each retry scans the whole table again.
        For Each row As DataRow In DBTable.Rows 'vergleichen ob der wert schon in der Datenbank vorhanden ist. 
            tmpCompare = row(TabellenWert).ToString
            If randomNumber = CDbl(tmpCompare) Then
                Return TBZufallszahl(DBTable, TabellenWert) 'hier verzweige ich in die Aufrufende Funktion und versuche es noch einmal
            End If
        Next
        Return randomNumber
    End Function
#End Region
End Module
End Namespace
