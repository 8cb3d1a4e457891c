' Stand-in for the hardware maker's controller library (not the maker's code): a component that talks to a controller
' over a serial port or a TCP connection, sends raw bytes and framed API packets, and keeps the last connection settings.
' API frame, both ways: AA LEN payload CKS, CKS = low byte of (AA + LEN + sum of payload). The device stand-in
' (stubs/ControllerStandIn) answers the same frames.
Namespace NCDEnterprise

    ''' <summary>Pause between bytes written over TCP, in milliseconds (see SetTcpWritePace).</summary>
    Public Enum IPPacer As Integer
        None = 0
        ZigBee = 1
    End Enum

    Public Class NCDController
        Inherits Component

        Public Property BaudRate As Integer = 115200
        Public Property PortName As String = "COM1"
        Public Property UsingComPort As Boolean = True
        Public Property IPAddress As String = ""
        Public Property Port As Integer = 2101
        ''' <summary>Milliseconds ReadByte waits for a byte before it returns -1.</summary>
        Public Property ReadTimeOut As Integer = 100
        Public Property IsTwoWay As Boolean = True
        Public Property RemoteWirelessNode As Boolean
        Public Property WirelessDestHigh As Long
        Public Property WirelessDestLow As Long
        Public Property HighSpeed As Boolean

        Public ReadOnly Property Reactor As New ReactorCommands(Me)
        Public ReadOnly Property PWM As New PWMCommands(Me)
        Public ReadOnly Property R8xPro As New R8xProCommands(Me)

        Private _serial As SerialPort
        Private _tcp As TcpClient
        Private _out As Stream
        Private _pace As Integer

        ' The fields SaveLastSetting writes and LoadLastSetting reads back (plus the write pace).
        Private Shared ReadOnly Saved As String() = {"UsingComPort", "PortName", "BaudRate", "IPAddress", "Port",
            "RemoteWirelessNode", "WirelessDestHigh", "WirelessDestLow"}
        Private Shared ReadOnly SettingFile As String = Path.Combine(
            Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "NCDEnterprise", "LastSetting.txt")

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then ClosePort()
            MyBase.Dispose(disposing)
        End Sub

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return (_tcp IsNot Nothing AndAlso _tcp.Connected) OrElse (_serial IsNot Nothing AndAlso _serial.IsOpen)
            End Get
        End Property

        ''' <summary>Opens the serial port or the TCP connection; False (never an exception) when it fails.</summary>
        Public Function OpenPort() As Boolean
            ClosePort()
            Try
                If UsingComPort Then
                    _serial = New SerialPort(PortName, BaudRate)
                    _serial.Open()
                    _out = _serial.BaseStream
                Else
                    _tcp = New TcpClient With {.NoDelay = True}
                    If Not _tcp.ConnectAsync(IPAddress, Port).Wait(3000) Then Throw New TimeoutException()
                    _out = _tcp.GetStream()
                End If
                Return True
            Catch
                ClosePort()
                Return False
            End Try
        End Function

        Public Sub ClosePort()
            Try
                If _serial IsNot Nothing Then _serial.Close()
                If _tcp IsNot Nothing Then _tcp.Close()
            Catch
            End Try
            _serial = Nothing
            _tcp = Nothing
            _out = Nothing
        End Sub

        ''' <summary>Pause in milliseconds between bytes written over TCP (0: none); IPPacer names the usual values.</summary>
        Public Sub SetTcpWritePace(p As Integer)
            _pace = p
        End Sub

        Public Sub WriteByte(b As Byte)
            WriteBytes({b})
        End Sub

        ''' <summary>Writes raw bytes; a closed or broken link drops them (the next read then times out).</summary>
        Public Sub WriteBytes(d As Byte())
            Try
                If _pace > 0 AndAlso _tcp IsNot Nothing Then
                    For Each b In d
                        _out.WriteByte(b)
                        Threading.Thread.Sleep(_pace)
                    Next
                Else
                    _out.Write(d, 0, d.Length)
                End If
            Catch
            End Try
        End Sub

        ''' <summary>Sends one API frame AA LEN payload CKS.</summary>
        Public Sub WriteBytesAPI(payload As Byte())
            Dim frame(payload.Length + 2) As Byte
            frame(0) = &HAA
            frame(1) = CByte(payload.Length)
            payload.CopyTo(frame, 2)
            frame(frame.Length - 1) = CByte(frame.Sum(Function(x) CInt(x)) And &HFF)
            WriteBytes(frame)
        End Sub

        ''' <summary>One received byte, or -1 when none comes within ReadTimeOut ms or the link is closed.</summary>
        Public Function ReadByte() As Integer
            Try
                If _tcp IsNot Nothing Then
                    Dim s = _tcp.Client
                    If s.Available = 0 AndAlso Not s.Poll(ReadTimeOut * 1000, SelectMode.SelectRead) Then Return -1
                    Dim b(0) As Byte
                    If s.Receive(b) = 1 Then Return b(0)
                ElseIf _serial IsNot Nothing Then
                    _serial.ReadTimeout = Math.Max(1, ReadTimeOut)
                    Return _serial.ReadByte()
                End If
            Catch
            End Try
            Return -1
        End Function

        ''' <summary>Reads one API frame and returns its payload; Nothing on timeout or a bad checksum.
        ''' Bytes before the frame start AA are skipped.</summary>
        Public Function ReadBytesApi() As Byte()
            Dim b As Integer
            Do
                b = ReadByte()
                If b < 0 Then Return Nothing
            Loop Until b = &HAA
            Dim len = ReadByte()
            If len <= 0 Then Return Nothing
            Dim data(len - 1) As Byte
            Dim sum = &HAA + len
            For i = 0 To len - 1
                b = ReadByte()
                If b < 0 Then Return Nothing
                data(i) = CByte(b)
                sum += b
            Next
            If ReadByte() <> (sum And &HFF) Then Return Nothing
            Return data
        End Function

        ''' <summary>Drops whatever has been received and not yet read.</summary>
        Public Sub Purge()
            Try
                If _serial IsNot Nothing Then _serial.DiscardInBuffer()
                If _tcp IsNot Nothing Then
                    Dim junk(4095) As Byte
                    While _tcp.Client.Available > 0
                        _tcp.Client.Receive(junk)
                    End While
                End If
            Catch
            End Try
        End Sub

        Public Sub Flush()
            Try
                If _out IsNot Nothing Then _out.Flush()
            Catch
            End Try
        End Sub

        Public Sub Sleep(ms As Integer)
            Threading.Thread.Sleep(ms)
        End Sub

        ''' <summary>Reads the connection fields saved by SaveLastSetting; does nothing if there is no file.</summary>
        Public Sub LoadLastSetting()
            If Not File.Exists(SettingFile) Then Return
            Try
                For Each line In File.ReadAllLines(SettingFile)
                    Dim i = line.IndexOf("="c)
                    If i < 0 Then Continue For
                    Dim name = line.Substring(0, i), value = line.Substring(i + 1)
                    If name = "Pace" Then
                        _pace = CInt(value)
                    ElseIf Saved.Contains(name) Then
                        CallByName(Me, name, CallType.Let, value)
                    End If
                Next
            Catch
            End Try
        End Sub

        ''' <summary>Writes the connection fields as name=value lines to ApplicationData\NCDEnterprise\LastSetting.txt.</summary>
        Public Sub SaveLastSetting()
            Try
                Directory.CreateDirectory(Path.GetDirectoryName(SettingFile))
                Dim lines = Saved.Select(Function(n) n & "=" & CStr(CallByName(Me, n, CallType.Get))).ToList()
                lines.Add("Pace=" & _pace)
                File.WriteAllLines(SettingFile, lines)
            Catch
            End Try
        End Sub

        ' Raw board commands (chosen for the stand-in; no reply unless noted):
        '   Reactor.ReadADValue(ch)   FE (96+ch)      -> 1 byte, the 8-bit reading
        '   PWM.SetLevel(ch, lvl)     FE 07 ch lvl
        '   R8xPro.SetRelayStatus(s)  FE 06 s         (bit 0 = relay 1)
        Public Class ReactorCommands
            Private ReadOnly _ncd As NCDController
            Public Sub New(ncd As NCDController)
                _ncd = ncd
            End Sub
            ''' <summary>8-bit A/D reading of channel ch (0-7), or -1 when the board does not answer.</summary>
            Public Function ReadADValue(ch As Integer) As Integer
                _ncd.WriteBytes({254, CByte(&H96 + ch)})
                Return _ncd.ReadByte()
            End Function
        End Class

        Public Class PWMCommands
            Private ReadOnly _ncd As NCDController
            Public Sub New(ncd As NCDController)
                _ncd = ncd
            End Sub
            Public Sub SetLevel(ch As Byte, lvl As Byte)
                _ncd.WriteBytes({254, 7, ch, lvl})
            End Sub
        End Class

        Public Class R8xProCommands
            Private ReadOnly _ncd As NCDController
            Public Sub New(ncd As NCDController)
                _ncd = ncd
            End Sub
            Public Sub SetRelayStatus(s As Byte)
                _ncd.WriteBytes({254, 6, s})
            End Sub
        End Class
    End Class
End Namespace
