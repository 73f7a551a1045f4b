' A plain property bag holding an ID, three Double values named AccRain, AccVaria and AccCloud,
' and a description text. It contains no logic: every setter stores the value as given, with no
' range or null checks.
Namespace AccServerManagerVX.callwetter
Public Class WeahterArt
    Private _ID As Integer

    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            _ID = value
        End Set
    End Property

    ''' <summary>
    ''' Any Double, including negative or NaN values, is accepted unchanged.
    ''' </summary>
    Private _AccRain As Double
    Public Property AccRain As Double
        Get
            Return _AccRain
        End Get
        Set(value As Double)
            _AccRain = value
        End Set
    End Property

    Private _AccVaria As Double
    Public Property AccVaria As Double
        Get
            Return _AccVaria
        End Get
        Set(value As Double)
            _AccVaria = value
        End Set
    End Property

    Private _AccCloud As Double
    Public Property AccCloud As Double
        Get
            Return _AccCloud
        End Get
        Set(value As Double)
            _AccCloud = value
        End Set
    End Property

    Private _Description As String
    Public Property Description As String
        Get
            Return _Description
        End Get
        Set(value As String)
            _Description = value
        End Set
    End Property

End Class
End Namespace
