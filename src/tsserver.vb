''' <summary>
''' Reports connection status as unavailable: getConnectionsStatus clears areConnectionsAllowed,
''' logs, and returns "error".
''' </summary>
Module tsserver
    Public areConnectionsAllowed As Boolean = True
    Function getConnectionsStatus()
        areConnectionsAllowed = False
        log("[tsserver] [gcs] Unable to get current connection status")
        Return "error"
    End Function
End module
