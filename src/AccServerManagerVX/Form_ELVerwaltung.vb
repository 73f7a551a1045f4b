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

    End Sub

End Class
End Namespace
