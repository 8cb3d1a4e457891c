' Interim signatures only, until the replacement for the maker's library lands (issue 2).
Namespace NCDEnterprise
Public Enum IPPacer As Integer
None = 0
ZigBee = 1
End Enum
Public Class SerialDeviceInfo
Public PortName As String
End Class
Public Class ListPorts
Public Shared Function EnumPorts() As SerialDeviceInfo()
Return Nothing
End Function
End Class
Public Class frmSelectConnection
Inherits Form
Public WirelessRemote As Boolean, DestHigh As Long, DestLow As Long, UsingSerialPort As Boolean, IPAddress As String, PortName As String, Baudrate As Integer, PortNumber As Integer, HighSpeedNetworkProfile As Boolean
End Class
Public Class NCDController
Inherits System.ComponentModel.Component
Public Sub New()
End Sub
Public Sub New(c As System.ComponentModel.IContainer)
End Sub
Public Property BaudRate As Integer
Public Property PortName As String
Public Property UsingComPort As Boolean
Public Property IPAddress As String
Public Property Port As Integer
Public Property ReadTimeOut As Integer
Public Property IsTwoWay As Boolean
Public Property RemoteWirelessNode As Boolean
Public Property WirelessDestHigh As Long
Public Property WirelessDestLow As Long
Public Property HighSpeed As Boolean
Public ReadOnly Property IsOpen As Boolean
Get
Return False
End Get
End Property
Public Function OpenPort() As Boolean
Return False
End Function
Public Sub ClosePort()
End Sub
Public Sub LoadLastSetting()
End Sub
Public Sub SaveLastSetting()
End Sub
Public Sub SetTcpWritePace(p As Integer)
End Sub
Public Sub WriteByte(b As Byte)
End Sub
Public Sub WriteBytes(d As Byte())
End Sub
Public Function ReadByte() As Integer
Return -1
End Function
Public Sub Purge()
End Sub
Public Sub Flush()
End Sub
Public Sub Sleep(ms As Integer)
End Sub
Public Sub WriteBytesAPI(d As Byte())
End Sub
Public Function ReadBytesApi() As Byte()
Return Nothing
End Function
Public Class ReactorC
Public Function ReadADValue(ch As Integer) As Integer
Return -1
End Function
End Class
Public Class PWMC
Public Sub SetLevel(a As Byte, b As Byte)
End Sub
End Class
Public Class R8xProC
Public Sub SetRelayStatus(s As Byte)
End Sub
End Class
Public Reactor As New ReactorC, PWM As New PWMC, R8xPro As New R8xProC
End Class
End Namespace
