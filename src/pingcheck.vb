''' <summary>
''' The ping that the tools run before they reach a host. My.Computer.Network.Ping throws, instead of
''' returning False, for a name that does not resolve, text that is no address or a machine without
''' a network; each of those counts here as a host that does not answer.
''' </summary>
Module pingcheck

    Function pingip(ByVal ipaddress As String) As Boolean
        Try
            Return My.Computer.Network.Ping(ipaddress)
        Catch ex As Exception
            Return False
        End Try
    End Function

End Module
