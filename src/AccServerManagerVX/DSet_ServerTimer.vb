Namespace AccServerManagerVX
Partial Class DSet_ServerTimer
    Partial Class Tab_AutoRunServerDataTable
    End Class
End Class
End Namespace
