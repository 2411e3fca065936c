' Stand-in for Office's Extensibility assembly: Word and Office do not run here. It holds only the
' connection interface that ConnectTur41 implements and the modes the host program passes to it.
Namespace Extensibility

    Public Enum ext_ConnectMode
        ext_cm_Startup = 1
    End Enum

    Public Enum ext_DisconnectMode
        ext_dm_HostShutdown = 0
    End Enum

    ''' <summary>
    ''' What the host calls on an add-in: once when it is loaded, when the host has finished
    ''' starting, when the host begins to shut down, and when the add-in is unloaded.
    ''' </summary>
    Public Interface IDTExtensibility2
        Sub OnConnection(ByVal Application As Object, ByVal ConnectMode As ext_ConnectMode, ByVal AddInInst As Object, ByRef custom As Array)
        Sub OnDisconnection(ByVal RemoveMode As ext_DisconnectMode, ByRef custom As Array)
        Sub OnAddInsUpdate(ByRef custom As Array)
        Sub OnStartupComplete(ByRef custom As Array)
        Sub OnBeginShutdown(ByRef custom As Array)
    End Interface

End Namespace
