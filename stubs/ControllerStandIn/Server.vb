' ControllerStandIn: a plain stand-in for the controller device and the S3B radio modem, for running and
' testing the program without hardware. It is not a product: it answers only what the program's calls need.
'
' Listens on 127.0.0.1 (port 2101 or the one given). Every request and reply is logged in hex on stdout.
' Framing (agreed with stubs/NCDEnterprise NCDController.WriteBytesAPI/ReadBytesApi):
'   AA LEN payload CKS, CKS = low byte of (AA + LEN + sum of payload); replies use the same framing.
' Any other first byte is a raw command, answered raw: FE 21, FE F6, FE 96..A7 (A/D), FE 06 x, FE 07 ch lvl, the block
' protocol 00 01..04, 7E radio frames, "+++" and "AT...<CR>" text. Unknown raw bytes are logged, not answered.
' The commands, reply lengths and memory map are listed in Device.vb. With --modem the stand-in also plays the
' S3B modem: while the program is silent it sends one sensor frame (type 0x90) every 3 seconds, and it leaves
' the controller's API frames unanswered, as a modem does.
Namespace ControllerStandIn

    Public Class Server
        Private ReadOnly Listener As TcpListener
        Private ReadOnly Clients As New List(Of Socket)
        Friend ReadOnly Modem As Boolean
        Friend ReadOnly Device As Device
        Friend Running As Boolean
        ''' <summary>Seconds between the sensor frames of modem mode (tests shorten it).</summary>
        Public PushSeconds As Double = 3

        ''' <summary>Port 0 picks a free port; read it back from Port after Start.</summary>
        Public Sub New(port As Integer, modem As Boolean)
            Listener = New TcpListener(IPAddress.Loopback, port)
            Me.Modem = modem
            Device = New Device(Path.Combine(Path.GetDirectoryName(GetType(Server).Assembly.Location), "standin-data.txt"))
        End Sub

        Public ReadOnly Property Port As Integer
            Get
                Return CType(Listener.LocalEndpoint, IPEndPoint).Port
            End Get
        End Property

        ''' <summary>The eight 10-bit A/D inputs the stand-in reports (FE 96..A7); tests set them.</summary>
        Public ReadOnly Property AD As Integer()
            Get
                Return Device.Values("ad")
            End Get
        End Property

        Public Sub Start()
            Listener.Start()
            Running = True
            Dim T As New Threading.Thread(AddressOf AcceptLoop) With {.IsBackground = True}
            T.Start()
            Log("Controller stand-in listening on 127.0.0.1:" & Port.ToString & If(Modem, " (radio modem mode)", ""))
        End Sub

        Public Sub [Stop]()
            Running = False
            Listener.Stop()
            SyncLock Clients
                For Each C In Clients
                    C.Close()
                Next
            End SyncLock
        End Sub

        Private Sub AcceptLoop()
            Do While Running
                Try
                    Dim S As Socket = Listener.AcceptSocket()
                    SyncLock Clients
                        Clients.Add(S)
                    End SyncLock
                    Log("Client connected")
                    Dim Client As New Session(Me, S)
                    Dim T As New Threading.Thread(AddressOf Client.Run) With {.IsBackground = True}
                    T.Start()
                Catch ex As Exception
                    If Running Then Log("Accept failed: " & ex.Message)
                End Try
            Loop
        End Sub

        Friend Shared Sub Log(Text As String)
            Console.WriteLine(DateTime.Now.ToString("HH:mm:ss.fff") & " " & Text)
        End Sub

        Friend Shared Function Hex(Bytes As IEnumerable(Of Byte)) As String
            Return String.Join(" ", Bytes.Select(Function(B) B.ToString("X2")))
        End Function
    End Class

    ''' <summary>One client connection: reads framed and raw requests and writes the replies.</summary>
    Friend Class Session
        Private ReadOnly Owner As Server
        Private ReadOnly Connection As Socket
        Private ReadOnly Request As New List(Of Byte)
        Private LastIn As DateTime = DateTime.Now
        Private LastPush As DateTime = DateTime.MinValue

        Public Sub New(Owner As Server, Connection As Socket)
            Me.Owner = Owner
            Me.Connection = Connection
        End Sub

        Public Sub Run()
            Try
                Do
                    Request.Clear()
                    Dim B As Integer = NextByte(-1)
                    If B = &HAA Then ApiFrame() Else Raw(B)
                Loop
            Catch ex As Exception
                ' The client closed the connection or the stand-in was stopped.
            End Try
            Connection.Close()
            Server.Log("Client gone")
        End Sub

        ''' <summary>Next byte, or -1 after TimeoutMs milliseconds of silence; TimeoutMs &lt; 0 waits (and sends sensor frames in modem mode).</summary>
        Private Function NextByte(TimeoutMs As Integer) As Integer
            Dim Start As Integer = Environment.TickCount
            Do
                If Connection.Poll(20000, SelectMode.SelectRead) Then
                    Dim One(0) As Byte
                    If Connection.Receive(One) = 0 Then Throw New IOException("closed")
                    Request.Add(One(0))
                    LastIn = DateTime.Now
                    Return One(0)
                End If
                If Not Owner.Running Then Throw New IOException("stopped")
                If TimeoutMs < 0 Then
                    Idle()
                ElseIf Environment.TickCount - Start >= TimeoutMs Then
                    Return -1
                End If
            Loop
        End Function

        Private Sub Idle()
            If Not Owner.Modem Then Exit Sub
            If (DateTime.Now - LastIn).TotalSeconds < 2 OrElse (DateTime.Now - LastPush).TotalSeconds < Owner.PushSeconds Then Exit Sub
            LastPush = DateTime.Now
            Dim Frame As Byte() = Owner.Device.NextSensorFrame()
            If Frame IsNot Nothing Then Send(Frame, "sensor frame")
        End Sub

        Private Sub ApiFrame()
            Dim Count As Integer = NextByte(500)
            If Count < 0 Then
                Answer(Nothing, "incomplete frame")
                Exit Sub
            End If
            Dim Payload(Count - 1) As Byte
            For I = 0 To Count - 1
                Dim B As Integer = NextByte(500)
                If B < 0 Then
                    Answer(Nothing, "incomplete frame")
                    Exit Sub
                End If
                Payload(I) = B
            Next
            Dim Cks As Integer = NextByte(500)
            If Cks <> ((&HAA + Count + Payload.Sum(Function(X) CInt(X))) And &HFF) Then
                Answer(Nothing, "bad checksum, dropped")
                Exit Sub
            End If
            If Owner.Modem Then
                Answer(Nothing, "API, not answered by a radio modem")
                Exit Sub
            End If
            Dim Note As String = ""
            Dim Reply As Byte() = Owner.Device.Api(Payload, Note)
            If Reply Is Nothing Then
                Answer(Nothing, "API" & Note)
            Else
                Dim Framed As New List(Of Byte) From {&HAA, CByte(Reply.Length)}
                Framed.AddRange(Reply)
                Framed.Add(CByte((&HAA + Reply.Length + Reply.Sum(Function(X) CInt(X))) And &HFF))
                Answer(Framed.ToArray, "API" & Note)
            End If
        End Sub

        Private Sub Raw(B As Integer)
            Select Case B
                Case &HFE, 0
                    Dim Length As Integer = RawLength(B, NextByte(300))
                    If Length = 0 Then
                        Drain()
                        Answer(Nothing, "raw, not known to the stand-in")
                        Exit Sub
                    End If
                    Do While Request.Count < Length
                        If NextByte(500) < 0 Then
                            Answer(Nothing, "raw, incomplete")
                            Exit Sub
                        End If
                    Loop
                    Answer(Owner.Device.Raw(Request.ToArray), "raw")
                Case &H7E
                    Dim Length As Integer = NextByte(300) * 256 + NextByte(300)
                    For I = 0 To Length
                        If NextByte(500) < 0 Then
                            Answer(Nothing, "radio frame, incomplete")
                            Exit Sub
                        End If
                    Next
                    Answer(Owner.Device.Radio(Request.Skip(3).Take(Length).ToArray), "radio frame")
                Case &H2B, &H41
                    ' Modem command mode text: "+++" (no CR) and AT lines ending in CR are answered "OK" CR.
                    Do While Request.Last <> 13 AndAlso Not (B = &H2B AndAlso Request.Count = 3)
                        If NextByte(1500) < 0 Then Exit Do
                    Loop
                    Answer(Text.Encoding.ASCII.GetBytes("OK" & vbCr), "modem text")
                Case Else
                    Drain()
                    Answer(Nothing, "raw, not known to the stand-in")
            End Select
        End Sub

        ''' <summary>Whole length of a known raw command from its first two bytes; 0 when unknown.</summary>
        Private Shared Function RawLength(B0 As Integer, B1 As Integer) As Integer
            If B0 = &HFE Then
                If B1 = 6 Then Return 3
                If B1 = 7 Then Return 4
                If B1 = &H21 OrElse B1 = &HF6 OrElse (B1 >= &H96 AndAlso B1 <= &HA7) Then Return 2
                Return 0
            End If
            ' Block protocol: 00 01 blk, 00 02 blk + 16 + cks, 00 03 lo hi, 00 04 lo hi + 16 + cks.
            If B1 >= 1 AndAlso B1 <= 4 Then Return {3, 20, 4, 21}(B1 - 1)
            Return 0
        End Function

        ''' <summary>Takes whatever else arrives without a pause, so the bytes of an unknown command are not read as commands.</summary>
        Private Sub Drain()
            Do While NextByte(60) >= 0
            Loop
        End Sub

        Private Sub Answer(Reply As Byte(), Note As String)
            Server.Log("<- " & Server.Hex(Request) & "   (" & Note & ")")
            If Reply Is Nothing Then
                Server.Log("   no reply")
            Else
                Send(Reply, "reply")
            End If
        End Sub

        Private Sub Send(Bytes As Byte(), Note As String)
            SyncLock Connection
                Connection.Send(Bytes)
            End SyncLock
            Server.Log("-> " & Server.Hex(Bytes) & "   (" & Note & ")")
        End Sub
    End Class

End Namespace
