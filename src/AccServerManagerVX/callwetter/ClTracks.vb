' Holds one track name with its longitude and latitude as plain values with no checks; cWettercall
' keeps a list of these in accTrackList.
Namespace AccServerManagerVX.callwetter
Public Class ClTracks
    Private _Track As String
    Public Property Track As String
        Get
            Return _Track
        End Get
        Set(value As String)
            _Track = value
        End Set
    End Property

    Private _TLon As Double
    Public Property TLon As Double
        Get
            Return _TLon
        End Get
        Set(value As Double)
            _TLon = value
        End Set
    End Property

    Private _TLat As Double
    Public Property TLat As Double
        Get
            Return _TLat
        End Get
        Set(value As Double)
            _TLat = value
        End Set
    End Property

End Class
End Namespace
