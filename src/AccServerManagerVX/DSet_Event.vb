Namespace AccServerManagerVX
Partial Public Class DSet_Event
    Partial Class ACCTracksDataTable

    End Class

End Class
End Namespace
