' Stand-in for the hardware maker's port list (not the maker's code): the serial ports this machine has.
Namespace NCDEnterprise

    Public Class SerialDeviceInfo
        Public Property PortName As String
    End Class

    Public Class ListPorts
        Public Shared Function EnumPorts() As SerialDeviceInfo()
            Return SerialPort.GetPortNames().Select(Function(n) New SerialDeviceInfo With {.PortName = n}).ToArray()
        End Function
    End Class
End Namespace
