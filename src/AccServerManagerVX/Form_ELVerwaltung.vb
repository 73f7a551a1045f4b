Imports System.Threading
Imports System.Globalization

Namespace AccServerManagerVX
Partial Public Class Form_ELVerwaltung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the interface culture before the designer code runs, because InitializeComponent reads
    ''' localized resources for the current UI culture; setting it afterwards would leave the
    ''' controls in the previous language.
    ''' </summary>
    Public Sub New()
        '--------------Start Treadding------------
        Select Case GlobalV.GlobLanguage
            ' Only "DE" and "EN" are handled; any other value leaves the thread's UI culture as it
            ' was, so the form shows the resources that match that culture or the neutral
            ' fallback.
            Case "DE"
                ' Only CurrentUICulture changes, so number and date parsing and formatting in the
                ' grids still follow the thread's CurrentCulture.
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
            Case "EN"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        End Select

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ListPathBinding(comb_EntryList, Comb_TeilnehmerEL, Comb_ELErstellen)
        ' Mono's Binding does not convert between Boolean and CheckState as .NET's formatter does.
        AddHandler Chb_ForceEL.DataBindings("CheckState").Format, Sub(s, e) e.Value = If(e.Value Is DBNull.Value OrElse Not CBool(e.Value), CheckState.Unchecked, CheckState.Checked)
        AddHandler Chb_ForceEL.DataBindings("CheckState").Parse, Sub(s, e) e.Value = (CType(e.Value, CheckState) = CheckState.Checked)
        ' Mono's grid shows no values through the relation Team_ABF_ELFahrer, and the relation source clears
        ' DEntryTeam's list filter: filter the drivers by the current team instead, also when a list has no team.
        ABF_FahrerDataGridView.DataSource = ABF_ELFahrer
        Team_ABF_ELFahrer.DataSource = Nothing
        Dim TeamFahrer As EventHandler = Sub() ABF_ELFahrer.Filter = "ID_Team = " & If(DEntryTeam.Current Is Nothing, -1, DEntryTeam.Current("ID"))
        AddHandler DEntryTeam.CurrentChanged, TeamFahrer
        AddHandler DEntryTeam.ListChanged, Sub() TeamFahrer(Nothing, Nothing)

    End Sub

    ' Mono's Validate does nothing; see WriteBindings.
    Public Shadows Function Validate() As Boolean
        Return WriteBindings(Me)
    End Function
End Class
End Namespace
