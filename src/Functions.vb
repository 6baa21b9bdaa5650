Public Module Functions

    'the master page for the host the request came to; Torroza.Master serves every host
    Public Function SetMaster(ByVal Host As String) As String
        Return "~/Torroza.Master"
    End Function

End Module
