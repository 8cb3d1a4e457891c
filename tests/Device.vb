''' <summary>
''' The controller stand-in of stubs/ started on a free loopback port, with the program's
''' NCDController connected to it over the network.
''' </summary>
Public Class Device
    Implements IDisposable

    Public ReadOnly Server As ControllerStandIn.Server
    Public ReadOnly Controller As NCDController

    Public Sub New(Optional Modem As Boolean = False)
        Server = New ControllerStandIn.Server(0, Modem)
        Server.Start()
        Controller = New NCDController() With {.UsingComPort = False, .IPAddress = "127.0.0.1", .Port = Server.Port, .ReadTimeOut = 100}
        Controller.OpenPort()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Controller.ClosePort()
        Server.Stop()
    End Sub

End Class
