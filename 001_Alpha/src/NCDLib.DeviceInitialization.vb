' Probes an NCD controller over an open NCDController link to find a working baud rate, check the
' controller family, and confirm that the controller will accept a program. Each probe purges the
' link, writes a two-byte command through NCDLib.WriteBytes, flushes, and then judges the reply
' bytes. Discover_Baud_Rate and Test_For_Configuration_Mode send the same command as Test_2WAY_RAW
' and treat replies 85 and 86 as a live controller. Test_Compatibility sends a different command
' and accepts a first reply from 64 to 69.
Imports NCDEnterprise

Partial Public Class NCDLib

    Partial Public Class DeviceInitialization
        Public Shared Function Discover_Baud_Rate(ByRef _ncd As NCDController) As Boolean
            Dim Result As Boolean = False

            Dim _rez As Integer = 0

            ' Each rate is probed twice. The first reply is overwritten, so only the second one is
            ' judged.
            _rez = Test_2WAY_RAW(_ncd)

            _rez = Test_2WAY_RAW(_ncd)

            ' A reply of 85 or 86 counts as contact and leaves the current rate in place. Rates
            ' are tried in the order current, 57600, then 9600. If all fail, False is returned
            ' with BaudRate left at 9600.
            If _rez = 85 Or _rez = 86 Then
                Result = True
                Return Result 'already set
            End If
            'try 57600

            _ncd.BaudRate = 57600
            _rez = Test_2WAY_RAW(_ncd)
            _rez = Test_2WAY_RAW(_ncd)
            If _rez = 85 Or _rez = 86 Then
                Result = True
                Return Result
            End If
            'try 9600 baud

            _ncd.BaudRate = 9600
            _rez = Test_2WAY_RAW(_ncd)
            _rez = Test_2WAY_RAW(_ncd)
            If _rez = 85 Or _rez = 86 Then
                Result = True
                Return Result
            Else
            End If
            Return Result
        End Function

        Public Shared Function Test_Compatibility(ByRef _ncd As NCDController) As Boolean
            Dim Result As Boolean = False
            Dim nBytes As Integer = 0

            _ncd.Purge()
            System.Threading.Thread.Sleep(10)

            NCDLib.WriteBytes(_ncd, 1, {&HFE, &HF6})

            _ncd.SetTcpWritePace(1)

            _ncd.Flush()
            System.Threading.Thread.Sleep(10)
            Dim r1 As Integer = _ncd.ReadByte
            Dim r2 As Integer = _ncd.ReadByte
            Dim r3 As Integer = _ncd.ReadByte
            Dim r4 As Integer = _ncd.ReadByte
            ' Only the first of the four reply bytes is judged. A value from 64 to 69 passes;
            ' anything else shows a message box and returns False.
            If r1 >= 64 And r1 <= 69 Then
                Result = True
            Else
                MsgBox("This software is not designed to work with the controller you are using.")

            End If

            Return Result
        End Function

        ''' <summary>
        ''' Returns the raw first reply byte without interpreting it; callers compare it with 85 and
        ''' 86.
        ''' </summary>
        Public Shared Function Test_2WAY_RAW(ByRef _ncd As NCDController) As Integer
            _ncd.Purge()

            NCDLib.WriteBytes(_ncd, 1, {&HFE, &H21})

            _ncd.SetTcpWritePace(1)

            _ncd.Flush()

            Dim R1 As Integer = _ncd.ReadByte

            Return R1
        End Function

        Public Shared Function Test_For_Configuration_Mode(ByRef _ncd As NCDController) As Boolean
            Dim Result As Boolean = False
            Dim nBytes As Integer = 0
            If _ncd.IsOpen = False Then
                Return False
            End If
SENDSAVE1:  'send bytes
            _ncd.Purge()
            NCDLib.WriteBytes(_ncd, 1, {&HFE, &H21})

            _ncd.SetTcpWritePace(1)

            _ncd.Flush()

            Dim R1 As Integer = _ncd.ReadByte

            Debug.Print("Result of Communications " & R1.ToString)
            ' Replies 85 and 86 end the loop at once, and any other reply resends the probe.
            ' nBytes counts the bad replies, so the command goes out at most four times: after the
            ' fourth bad reply nBytes is 4 and the code falls through.
            Select Case R1
                Case 85

                Case 86 ' ready to program
                    'proceed with download

                Case Else
                    nBytes += 1
                    If nBytes < 4 Then GoTo SENDSAVE1
            End Select
SENDSAVE2:
            ' Per the messages here, 85 means runtime mode and 86 means ready to program; anything
            ' else after the retries is reported as a communication failure. Only 86 returns True.
            If R1 = 85 Then
                MsgBox("Cannot Save.  Controller is in Runtime Mode and Must be Set to Program Mode.  Move PGM/RUN Jumpter to PGM positon and Try Again.")
                Result = False
                Return Result
            Else
                If R1 = 86 Then
                    Debug.Print("Controller is ready for this program.")
                    Result = True
                    Return Result
                Else
                    MsgBox("Unable to Communicate with Controller.")
                    Result = False
                    Return Result
                End If
            End If
        End Function
    End Class
End Class
