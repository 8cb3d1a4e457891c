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

''' <summary>A test class whose every test gets a stand-in of its own (xunit makes one instance per test), closed after it.</summary>
Public MustInherit Class DevicePerTest
    Implements IDisposable

    Private ReadOnly Stand As New Device()
    Protected ReadOnly Ncd As NCDController = Stand.Controller

    Public Sub Dispose() Implements IDisposable.Dispose
        Stand.Dispose()
    End Sub

End Class
