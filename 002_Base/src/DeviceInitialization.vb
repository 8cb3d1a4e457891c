' Probes a connected controller over the NCDController link to find a baud rate that works, check
' that the controller reports a supported identity, and confirm it is in program mode before
' saving. Test_2WAY_RAW is the shared probe: it clears pending input, sends a two-byte test
' command and returns the first reply byte. Discover_Baud_Rate and Test_For_Configuration_Mode
' both accept 85 or 86 as a live reply, and Test_For_Configuration_Mode tells the user 85 means
' runtime mode and 86 means program mode. The user sees failures as message boxes, not exceptions.
Imports System.Threading

Partial Public Class NCDLib
    Public Class DeviceInitialization
        ''' <summary>
        ''' Tries the controller's current baud rate, then 57600, then 9600, probing twice at each
        ''' rate and judging only the second reply. The first rate that gets 85 or 86 stays set on
        ''' _ncd. If none does, the function reaches End Function without a Return and yields False,
        ''' and the baud rate is left at 9600.
        ''' </summary>
        Public Shared Function Discover_Baud_Rate(ByRef _ncd As NCDEnterprise.NCDController) As Boolean
            Dim Result As Boolean = False
            Dim R As Integer = 0

            R = Test_2WAY_RAW(_ncd)
            R = Test_2WAY_RAW(_ncd)
            If R = 85 Or R = 86 Then
                Result = True
                Return Result
            Else
                _ncd.BaudRate = 57600
                R = Test_2WAY_RAW(_ncd)
                R = Test_2WAY_RAW(_ncd)
                If R = 85 Or R = 86 Then
                    Result = True
                    Return Result
                Else
                    _ncd.BaudRate = 9600
                    R = Test_2WAY_RAW(_ncd)
                    R = Test_2WAY_RAW(_ncd)
                    If R = 85 Or R = 86 Then
                        Result = True
                        Return Result
                    Else

                        'return the failure since none of the baud rates worked
                    End If
                End If
            End If
        End Function

        Public Shared Function Test_Compatibility(ByRef _ncd As NCDEnterprise.NCDController) As Boolean
            'This function will query the controller to identify it's configuration.
            Dim Result As Boolean = 0
            Dim AttempNum As Integer = 0


            _ncd.Purge()
            Thread.Sleep(10)

            WriteBytes(_ncd, 1, New Byte() {254, 246})
            _ncd.SetTcpWritePace(1)
            _ncd.Flush()
            Thread.Sleep(10)
            ' Four reply bytes are read so they do not stay in the input, but only the first one
            ' is checked, and values 64 through 69 inclusive are accepted.
            Dim a As Integer = _ncd.ReadByte
            Dim b As Integer = _ncd.ReadByte
            Dim c As Integer = _ncd.ReadByte
            Dim d As Integer = _ncd.ReadByte

            If (a >= 64) And (a <= 69) Then
                Result = True
            Else
                MsgBox("This software is not designed to work with the controller you are using.")
            End If

            Return Result

        End Function

        Public Shared Function Test_2WAY_RAW(ByRef _ncd As NCDEnterprise.NCDController) As Integer
            'Send Test Command
            _ncd.Purge()

            WriteBytes(_ncd, 1, New Byte() {254, 33})
            _ncd.SetTcpWritePace(1)
            _ncd.Flush()
            Dim a As Integer = _ncd.ReadByte
            Return a
        End Function


        Public Shared Function Test_For_Configuration_Mode(ByRef _ncd As NCDEnterprise.NCDController) As Boolean
            'This function will query the controller to see if it's in configuration mode.
            'returns true if the controller was in configuration mode else false.
            Dim Result As Boolean = False
            Dim AttempNum As Integer = 0

            If _ncd.IsOpen = False Then Return False

            Dim a As Integer
            ' Makes at most four probe attempts. Each bad reply increments AttempNum, and the
            ' fourth failure leaves the loop with that last reply still in a for the checks below.
            While True

                _ncd.Purge()

                WriteBytes(_ncd, 1, New Byte() {254, 33})
                _ncd.SetTcpWritePace(1)
                _ncd.Flush()
                a = _ncd.ReadByte
                Debug.Print("Result of Communications " & a.ToString)
                If (Not a = 85) AndAlso (Not a = 86) Then
                    'We get here if the controller didn't respond correctly.
                    AttempNum += 1
                    If AttempNum < 4 Then
                        Continue While
                    End If
                End If

                Exit While

            End While
            If a = 85 Then
                MsgBox("Cannot Save.  Controller is in Runtime Mode and Must be Set to Program Mode.  Move PGM/RUN Jumpter to PGM positon and Try Again.")
                Result = False
                Return Result
            ElseIf a = 86 Then
                Debug.Print("Controller is ready for this program.")
                Result = True
                Return Result
            Else
                MsgBox("Unable to Communicate with Controller.")
                Result = False
                Return Result
            End If

        End Function


    End Class

End Class
