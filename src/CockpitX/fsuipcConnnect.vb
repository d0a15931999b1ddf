Imports FSUIPC

Namespace CockpitX
''' <summary>
''' Opens and closes the simulator link and keeps MainClass.SimConnnectState in step with it.
''' </summary>
Public Class fsuipcConnnect

    ''' <summary>
    ''' With no simulator running the state stays False and nothing is shown, since the Station
    ''' window asks again every second.
    ''' </summary>
    Public Sub openFSUIPCConnection()
        Try
            FSUIPCConnection.Open()
            MainClass.SimConnnectState = True
        Catch ex As FSUIPCException
            MainClass.SimConnnectState = False
        End Try
    End Sub

    Public Sub CloseFSUIPCConnection()
        FSUIPCConnection.Close()
        MainClass.SimConnnectState = False
    End Sub
End Class
End Namespace
