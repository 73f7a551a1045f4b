' Carries the outcome of one GetWeatherDataAsync call back to wetterDownload, which branches on
' IsSuccess and shows ErrorMessage on failure.
Namespace AccServerManagerVX.callwetter
Public Class UrlRequestResult

    Public Property IsSuccess As Boolean

    Private _CalLStatus As Integer
    ''' <summary>
    ''' Only the missing-URL path of GetWeatherDataAsync sets this.
    ''' </summary>
    Public Property CalLStatus As Integer
        Get
            Return _CalLStatus
        End Get
        Set(value As Integer)
            _CalLStatus = value
        End Set
    End Property


    Private _StatusCode As Integer
    ''' <summary>
    ''' Stays 0 when no URL was set or an exception was caught.
    ''' </summary>
    Public Property StatusCode As Integer
        Get
            Return _StatusCode
        End Get
        Set(value As Integer)
            _StatusCode = value
        End Set
    End Property


    Private _ErrorMessage As String
    Public Property ErrorMessage As String
        Get
            Return _ErrorMessage
        End Get
        Set(value As String)
            _ErrorMessage = value
        End Set
    End Property

End Class
End Namespace
