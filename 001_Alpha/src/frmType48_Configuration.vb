' Configures one wireless sensor through a shared controller. On load, the form either polls for a
' packet from the sensor at SensorAddress or, when Bypass is set, reads the sensor's settings
' straight away. ReadConfig fetches each setting with up to five tries, fills the numeric inputs
' and shows a setting's group once its read succeeds. WriteConfiguration_Click sends back the
' settings whose groups are still shown and hides each group as its write succeeds, so group
' visibility is the state that ReadConfig, the write routine and ReadForced_Click share. UIRules
' enables or disables writing based on the encryption key and PAN ID, and the two hex helpers turn
' the key text into bytes.
Option Strict Off
Imports System.Threading
Imports Alpha.NCDLib.Math
Imports Alpha.NCDLib.Wireless
Imports Alpha.NCDLib.Wireless.S3B_API


Public Class frmType48_Configuration

    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Shared, so every instance of this form sees the same last captured frame.
    ''' </summary>
    Public Shared DataFrame As New S3B_API.SensorData
    Public SensorAddress As String
    ''' <summary>
    ''' Built from SensorAddress in Load. It is compared against frame bytes 4 to 11 and passed to
    ''' every read and write command.
    ''' </summary>
    Public SensorAddressArray(7) As Byte
    Public SensorType As Integer
    ''' <summary>
    ''' Stays True until Load finishes, so Broadcast_CheckedChanged ignores the Broadcast tick that
    ''' ReadConfig can set during a bypassed load.
    ''' </summary>
    Public FormLoading As Boolean = True
    ''' <summary>
    ''' Holds the destination from the last valid read. Broadcast_CheckedChanged restores its last
    ''' four bytes when broadcast is turned off.
    ''' </summary>
    Public LastKnownDestinationAddress(7) As Byte
    Public ElementChanged As Boolean = False
    ''' <summary>
    ''' Node ID taken from the Delay response and put back into SetNodeID once the destination read
    ''' succeeds.
    ''' </summary>
    Public SensorNodeID As Byte
    ''' <summary>
    ''' Set by any edit of EncryptionKey; the write routine sends a key only when this is True.
    ''' </summary>
    Public EncryptionChanged As Boolean = False
    ''' <summary>
    ''' When True, Load skips waiting for a sensor packet and reads the configuration at once.
    ''' </summary>
    Public Bypass As Boolean = False

    Private Sub frmType48_Configuration_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Converted first because both the timer's address check and ReadConfig use the byte form.
        SensorAddressArray = ConvertStringAddressToArray(SensorAddress)

        If Bypass = False Then
            ' Polls every three seconds until Timer1_Tick sees a matching packet and stops the
            ' timer.
            Timer1.Interval = 3000
            Timer1.Start()
        Else
            Waiting.Text = "Connected: " & SensorAddress
            Waiting3.Visible = False
            Waiting2.Visible = False
            ConfigSettings.Visible = True
            ReadConfig()
        End If

        ' Cleared last so that handlers fired by ReadConfig during load still see the form as
        ' loading.
        FormLoading = False
    End Sub

    ''' <summary>
    ''' Stops polling when the form closes so that ticks no longer capture frames or update the
    ''' closed form's controls.
    ''' </summary>
    Private Sub frmfrmSensorConfiguration_Load(sender As Object, e As EventArgs) Handles MyBase.Closed

        Timer1.Stop()

    End Sub

    ''' <summary>
    ''' Each tick tries one capture. A valid frame must carry the sensor's address in bytes 4 to 11
    ''' and three fixed marker values in bytes 22 to 24 before the form switches to configuration
    ''' mode.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim x As Integer

        Debug.Print("Waiting for Sensor Packet.................................")

        DataFrame = S3B_API.SensorDataCapture(NCDComponent1, "None")

        If DataFrame.Valid = True Then

            Debug.Print("................................. VALID FRAME DETECTED")

            ' All eight bytes are compared; a single mismatch marks the frame invalid. For
            ' example, if CompleteFrame(11) differs from SensorAddressArray(7), the frame is
            ' reported as the wrong sensor.
            For x = 0 To 7

                If SensorAddressArray(x) <> DataFrame.CompleteFrame(x + 4) Then
                    Debug.Print("................................. FRAME DID NOT MATCH CONFIGURATION ADDRESS")
                    DataFrame.Valid = False
                End If
            Next x

            If DataFrame.Valid = True Then

                Debug.Print("................................. FRAME CONFIGURATION PASSED")
                Debug.Print(DataFrame.CompleteFrame(22).ToString)
                Debug.Print(DataFrame.CompleteFrame(23).ToString)
                Debug.Print(DataFrame.CompleteFrame(24).ToString)

                ' Only a frame with all three markers ends polling. A frame from the right sensor
                ' without them changes nothing, and the timer keeps running.
                If DataFrame.CompleteFrame(22) = &H50 Then
                    If DataFrame.CompleteFrame(23) = &H47 Then
                        If DataFrame.CompleteFrame(24) = &H4D Then

                            Waiting.Text = "Connected: " & SensorAddress
                            Waiting3.Visible = False
                            Waiting2.Visible = False
                            ConfigSettings.Visible = True

                            ' Stopping before ReadConfig ends polling even if the read that
                            ' follows takes long or fails.
                            Timer1.Stop()
                            ReadConfig()

                        End If
                    End If
                End If

            Else
                ' Reached when the capture was valid but came from a different address.
                Waiting.Text = "Incorrect Sensor...Try Again..."
            End If

        End If

    End Sub

    Private Sub ReadConfiguration(sender As Object, e As EventArgs) Handles ReadSensorConfig.Click
        ReadConfig()
    End Sub

    ''' <summary>
    ''' Reads PanID, Retries, Delay with node ID, PowerLevel, Roll and Pitch in that order, each in
    ''' its own retry loop, then the destination address. A group that is already visible is
    ''' skipped, so a repeat call only fetches settings not yet read. y collects one bit per setting
    ''' that fell back to a default: 1 PanID, 2 Retries, 4 Delay, 8 PowerLevel, 16 Roll, 32 Pitch.
    ''' </summary>
    Sub ReadConfig()

        Dim y As Integer, n As Integer
        Dim ReadResults As SensorConfiguration.ResponseData


        ReadResults = New SensorConfiguration.ResponseData
        ResetNotice.Visible = False
        Errors.Visible = False
        y = 0

        ' Disabled for the whole read so that a second click cannot start an overlapping read.
        ReadSensorConfig.Enabled = False

        n = 0

        ' Retry pattern: an exception bumps n and loops, while a pass without an exception exits
        ' whether or not the response was valid. After five exceptions, the Else branch loads a
        ' default and sets this setting's bit in y.
        Do

            Try

                If n < 5 Then
                    If PanID.Visible = False Then
                        Help.Text = "Reading PanID"
                        ReadResults = SensorConfiguration.GetPanID(NCDComponent1, SensorAddressArray, 3)
                        ' The outcome is taken from the fields of SensorConfiguration.ResponseData
                        ' after the call, not from ReadResults.
                        If SensorConfiguration.ResponseData.Valid = True Then
                            PanID.Visible = True
                            SetPanID.Value = SensorConfiguration.ResponseData.PanID
                            ' A PAN ID of 0 is shown as 1 because UIRules refuses 0 and would
                            ' disable writing.
                            If SetPanID.Value = 0 Then SetPanID.Value = 1
                            Refresh()
                        End If
                    End If
                Else
                    y = y + 1
                    SetPanID.Value = 32767
                End If

                Exit Do

            Catch
                n = n + 1
            End Try
        Loop

        n = 0

        Do
            Try

                If n < 5 Then
                    If Retries.Visible = False Then
                        Help.Text = "Reading Retries"
                        ReadResults = SensorConfiguration.GetRetries(NCDComponent1, SensorAddressArray, 3)
                        If SensorConfiguration.ResponseData.Valid = True Then
                            Retries.Visible = True
                            SetRetries.Value = SensorConfiguration.ResponseData.Retries
                            Refresh()
                        End If
                    End If
                Else
                    y = y + 2
                    SetRetries.Value = 10
                End If

                Exit Do

            Catch
                n = n + 1
            End Try
        Loop

        n = 0

        Do

            Try
                If n < 5 Then

                    If Delay.Visible = False Then
                        Help.Text = "Reading Delay"
                        ReadResults = SensorConfiguration.GetDelay(NCDComponent1, SensorAddressArray, 3)
                        If SensorConfiguration.ResponseData.Valid = True Then
                            Delay.Visible = True
                            SetDelay.Value = SensorConfiguration.ResponseData.Delay
                            ' The Delay response also carries the node ID, which is saved because
                            ' SetNodeID is set again at the end of the read.
                            SetNodeID.Value = SensorConfiguration.ResponseData.NodeID
                            SensorNodeID = SetNodeID.Value
                            Refresh()
                        End If
                    End If
                Else
                    y = y + 4
                    SetDelay.Value = 600
                End If

                Exit Do
            Catch
                n = n + 1
            End Try
        Loop

        n = 0

        Do

            Try
                If n < 5 Then

                    If PowerLevel.Visible = False Then
                        Help.Text = "Reading Transmission Power Level"
                        ReadResults = SensorConfiguration.GetPowerLevel(NCDComponent1, SensorAddressArray, 3)
                        If SensorConfiguration.ResponseData.Valid = True Then
                            PowerLevel.Visible = True
                            SetPowerLevel.Value = SensorConfiguration.ResponseData.PowerLevel
                            Refresh()
                        End If
                    End If
                Else
                    y = y + 8
                    SetPowerLevel.Value = 4
                End If

                Exit Do
            Catch
                n = n + 1
            End Try
        Loop

        n = 0

        Do

            Try
                If n < 5 Then

                    If Roll.Visible = False Then
                        Help.Text = "Reading Roll"
                        ' Roll and Pitch use the Type47 command set, not the general commands used
                        ' above.
                        ReadResults = SensorConfiguration.Type47.GetRoll(NCDComponent1, SensorAddressArray, 3)
                        If SensorConfiguration.ResponseData.Valid = True Then
                            Roll.Visible = True
                            RollValue.Value = SensorConfiguration.ResponseData.Roll
                            Refresh()
                        End If
                    End If
                Else
                    y = y + 16
                    RollValue.Value = 10
                End If

                Exit Do
            Catch
                n = n + 1
            End Try
        Loop

        n = 0

        Do

            Try
                If n < 5 Then

                    If Pitch.Visible = False Then
                        Help.Text = "Reading Pitch"
                        ReadResults = SensorConfiguration.Type47.GetPitch(NCDComponent1, SensorAddressArray, 3)
                        If SensorConfiguration.ResponseData.Valid = True Then
                            Pitch.Visible = True
                            PitchValue.Value = SensorConfiguration.ResponseData.Pitch
                            Refresh()
                        End If
                    End If
                Else
                    y = y + 32
                    PitchValue.Value = 10
                End If

                Exit Do
            Catch
                n = n + 1
            End Try
        Loop

        n = 0

        ' Example: if the Retries and Pitch reads both ran out of tries, y = 2 + 32 = 34, and the
        ' message shows 34.
        If y <> 0 Then
            Errors.Visible = True
            Errors.Text = "Some Settings have Changed to Default Due to Read Errors: " & y.ToString
        End If

        If Destination.Visible = False Then

            Help.Text = "Reading Destination Address"
            ' Unlike the reads above, the destination is read once, without a retry loop, after a
            ' short pause.
            Thread.Sleep(200)
            ReadResults = SensorConfiguration.GetDestinationAddress(NCDComponent1, SensorAddressArray, 3)

            If SensorConfiguration.ResponseData.Valid = True Then

                Destination.Visible = True
                AD1.Value = SensorConfiguration.ResponseData.DestinationAddress(0)
                AD2.Value = SensorConfiguration.ResponseData.DestinationAddress(1)
                AD3.Value = SensorConfiguration.ResponseData.DestinationAddress(2)
                AD4.Value = SensorConfiguration.ResponseData.DestinationAddress(3)
                AD5.Value = SensorConfiguration.ResponseData.DestinationAddress(4)
                AD6.Value = SensorConfiguration.ResponseData.DestinationAddress(5)
                AD7.Value = SensorConfiguration.ResponseData.DestinationAddress(6)
                AD8.Value = SensorConfiguration.ResponseData.DestinationAddress(7)

                ' Kept so that turning Broadcast off can restore the device-specific lower four
                ' bytes.
                LastKnownDestinationAddress(0) = SensorConfiguration.ResponseData.DestinationAddress(0)
                LastKnownDestinationAddress(1) = SensorConfiguration.ResponseData.DestinationAddress(1)
                LastKnownDestinationAddress(2) = SensorConfiguration.ResponseData.DestinationAddress(2)
                LastKnownDestinationAddress(3) = SensorConfiguration.ResponseData.DestinationAddress(3)
                LastKnownDestinationAddress(4) = SensorConfiguration.ResponseData.DestinationAddress(4)
                LastKnownDestinationAddress(5) = SensorConfiguration.ResponseData.DestinationAddress(5)
                LastKnownDestinationAddress(6) = SensorConfiguration.ResponseData.DestinationAddress(6)
                LastKnownDestinationAddress(7) = SensorConfiguration.ResponseData.DestinationAddress(7)

                ' Broadcast is ticked only when all eight bytes equal 00 00 FF FF 00 00 00 00, the
                ' same pattern Broadcast_CheckedChanged writes.
                If AD1.Value = 0 Then
                    If AD2.Value = 0 Then
                        If AD3.Value = &HFF Then
                            If AD4.Value = &HFF Then
                                If AD5.Value = 0 Then
                                    If AD6.Value = 0 Then
                                        If AD7.Value = 0 Then
                                            If AD8.Value = 0 Then
                                                Broadcast.Checked = True
                                                Refresh()
                                            End If

                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' The node ID group, the write button and the encryption group appear only after a
                ' valid destination read.
                NodeID.Visible = True
                SetNodeID.Value = SensorNodeID
                WriteConfiguration.Visible = True
                EncryptionGroup.Visible = True

                Help.Text = "Read Successfully Completed"

            End If
        End If

        ' Roll and Pitch are not part of this completeness check.
        If PanID.Visible = True Then
            If Delay.Visible = True Then
                If Destination.Visible = True Then
                    If PowerLevel.Visible = True Then
                        If Retries.Visible = True Then
                            Help.Text = "Read Successfully Completed"
                            WriteConfiguration.Visible = True
                        End If
                    End If
                End If
            End If
        End If

        ReadSensorConfig.Enabled = True

    End Sub

    ''' <summary>
    ''' Ticking forces the broadcast pattern into AD1 to AD8 and locks all eight inputs. Unticking
    ''' sets the first four bytes to fixed values and restores the last four from
    ''' LastKnownDestinationAddress.
    ''' </summary>
    Private Sub Broadcast_CheckedChanged(sender As Object, e As EventArgs) Handles Broadcast.CheckedChanged

        If FormLoading = True Then Exit Sub

        If Broadcast.Checked = True Then
            AD1.Enabled = False
            AD1.Value = 0
            AD2.Enabled = False
            AD2.Value = 0
            AD3.Enabled = False
            AD3.Value = 255
            AD4.Enabled = False
            AD4.Value = 255
            AD5.Enabled = False
            AD5.Value = 0
            AD6.Enabled = False
            AD6.Value = 0
            AD7.Enabled = False
            AD7.Value = 0
            AD8.Enabled = False
            AD8.Value = 0
        Else
            ' Only AD5 to AD8 are re-enabled, so AD1 to AD4 stay locked at 0, 19, 162, 0 after
            ' broadcast is turned off.
            AD1.Value = 0
            AD2.Value = 19
            AD3.Value = 162
            AD4.Value = 0
            AD5.Value = LastKnownDestinationAddress(4)
            AD5.Enabled = True
            AD6.Value = LastKnownDestinationAddress(5)
            AD6.Enabled = True
            AD7.Value = LastKnownDestinationAddress(6)
            AD7.Enabled = True
            AD8.Value = LastKnownDestinationAddress(7)
            AD8.Enabled = True
        End If

    End Sub


    Private Sub EncryptionKey_TextChanged(sender As Object, e As EventArgs) Handles EncryptionKey.TextChanged
        EncryptionChanged = True
        UIRules()
    End Sub

    ''' <summary>
    ''' Checks that the key is empty or exactly 32 hex characters and that the PAN ID is neither 0
    ''' nor 31693. Any failure disables WriteConfiguration with a message in Help; passing
    ''' re-enables it, turns the key blue and clears Help. The length message takes priority over
    ''' the character message, and the PAN message appears only when the key is acceptable.
    ''' </summary>
    Public Sub UIRules()
        Dim x As Integer, BadString As Boolean
        Dim TextData As Integer

        BadString = False

        ' Each character code must fall in 0x30-0x39, 0x41-0x46 or 0x61-0x66, that is '0'-'9',
        ' 'A'-'F' or 'a'-'f'; anything else flags the string.
        For x = 1 To EncryptionKey.TextLength
            TextData = Asc(Mid(EncryptionKey.Text, x, 1))
            If TextData < &H30 Then BadString = True             'Only Accepts Hex Characters as Input Data
            If TextData > &H39 And TextData < &H41 Then BadString = True
            If TextData > &H46 And TextData < &H61 Then BadString = True
            If TextData > &H66 Then BadString = True
        Next x


        ' Example: 31 hex characters fail on length and the key turns red. An empty key passes,
        ' which means no key will be sent.
        If (EncryptionKey.TextLength <> 32) And (EncryptionKey.TextLength <> 0) Then
            Help.Text = "Store Disabled: Encryption Key Requires 32 HEX Characters."
            EncryptionKey.ForeColor = Color.Red
            BadString = True
        ElseIf BadString = True Then
            Help.Text = "Store Disabled: Valid Hex Characters Range from 0-9 and A-F ONLY."
            EncryptionKey.ForeColor = Color.Red
        End If


        ' Both of these PAN ID values block writing.
        If SetPanID.Value = 31693 Or SetPanID.Value = 0 Then
            If BadString = False Then
                BadString = True
                Help.Text = "Invalid PAN ID Selected."
            End If
        End If

        If BadString = True Then
            WriteConfiguration.Enabled = False
        Else
            EncryptionKey.ForeColor = Color.Blue
            WriteConfiguration.Enabled = True
            Help.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Rechecked on every PAN ID change so that the write button tracks the current value.
    ''' </summary>
    Private Sub SetPanID_ValueChanged(sender As Object, e As EventArgs) Handles SetPanID.ValueChanged
        UIRules()
    End Sub


    ''' <summary>
    ''' Sends each setting whose group is still visible, in this order: PanID, Retries, destination
    ''' or broadcast, Delay with node ID, PowerLevel, Roll, Pitch, then the key. A valid response
    ''' hides that group, so a later click resends only what did not succeed. Once the five core
    ''' groups are hidden, the button disappears and ResetNotice is shown.
    ''' </summary>
    Private Sub WriteConfiguration_Click(sender As Object, e As EventArgs) Handles WriteConfiguration.Click

        Dim x As Integer, n As Integer, y As Integer
        Dim DestinationAddress(7) As Byte
        Dim TempKey() As Byte
        Dim ReadResults As SensorConfiguration.ResponseData

        ReadResults = New SensorConfiguration.ResponseData

        If PanID.Visible = True Then
            Help.Text = "Writing PanID"
            ReadResults = SensorConfiguration.SetPanID(NCDComponent1, SensorAddressArray, 3, SetPanID.Value)
            If SensorConfiguration.ResponseData.Valid = True Then
                PanID.Visible = False
                Refresh()
            End If
        End If

        If Retries.Visible = True Then
            Help.Text = "Writing Retries"
            ReadResults = SensorConfiguration.SetRetries(NCDComponent1, SensorAddressArray, 3, SetRetries.Value)
            If SensorConfiguration.ResponseData.Valid = True Then
                Retries.Visible = False
                Refresh()
            End If
        End If

        ' When Broadcast is ticked, the broadcast command is sent instead of the eight address
        ' bytes, whether or not the Destination group is shown.
        If Broadcast.Checked = False Then
            If Destination.Visible = True Then
                Help.Text = "Writing Destination Address"
                DestinationAddress(0) = AD1.Value
                DestinationAddress(1) = AD2.Value
                DestinationAddress(2) = AD3.Value
                DestinationAddress(3) = AD4.Value
                DestinationAddress(4) = AD5.Value
                DestinationAddress(5) = AD6.Value
                DestinationAddress(6) = AD7.Value
                DestinationAddress(7) = AD8.Value
                ReadResults = SensorConfiguration.SetDestinationAddress(NCDComponent1, SensorAddressArray, 3, DestinationAddress)
                If SensorConfiguration.ResponseData.Valid = True Then
                    Destination.Visible = False
                    Refresh()
                End If
            End If

        Else
            Help.Text = "Set to Broadcast Mode"
            ReadResults = SensorConfiguration.SetBroadcastMode(NCDComponent1, SensorAddressArray, 3)
            If SensorConfiguration.ResponseData.Valid = True Then
                Destination.Visible = False
                Refresh()
            End If
        End If

        If Delay.Visible = True Then
            Help.Text = "Writing Delay"
            ' Delay and node ID travel in one command, so a valid response hides both groups
            ' together.
            ReadResults = SensorConfiguration.SetDelay(NCDComponent1, SensorAddressArray, 3, SetDelay.Value, SetNodeID.Value)
            If SensorConfiguration.ResponseData.Valid = True Then
                Delay.Visible = False
                NodeID.Visible = False
                Refresh()
            End If
        End If

        If PowerLevel.Visible = True Then
            Help.Text = "Writing Power Level"
            ReadResults = SensorConfiguration.SetPowerLevel(NCDComponent1, SensorAddressArray, 3, SetPowerLevel.Value)
            If SensorConfiguration.ResponseData.Valid = True Then
                PowerLevel.Visible = False
                Refresh()
            End If
        End If

        If RollValue.Visible = True Then
            Help.Text = "Writing Roll Angle"
            ReadResults = SensorConfiguration.Type47.SetRoll(NCDComponent1, SensorAddressArray, 3, RollValue.Value)
            If SensorConfiguration.ResponseData.Valid = True Then
                Roll.Visible = False
                Refresh()
            End If
        End If

        If PitchValue.Visible = True Then
            Help.Text = "Writing Pitch Angle"
            ReadResults = SensorConfiguration.Type47.SetPitch(NCDComponent1, SensorAddressArray, 3, PitchValue.Value)
            If SensorConfiguration.ResponseData.Valid = True Then
                Pitch.Visible = False
                Refresh()
            End If
        End If

        If EncryptionChanged = True Then
            If EncryptionKey.TextLength > 0 Then
                ' An odd-length key gets a leading "0" so it splits into whole byte pairs; "ABC"
                ' becomes "0ABC", giving 0x0A and 0xBC. Changing Text fires TextChanged, which
                ' runs UIRules again.
                EncryptionKey.Text = If((EncryptionKey.TextLength And 1) = 1, "0" & EncryptionKey.Text, EncryptionKey.Text)
                ' One byte per character pair: 32 characters give indexes 0 to 15.
                ReDim TempKey(EncryptionKey.TextLength / 2 - 1)
                n = 0
                TempKey(0) = (EncryptionKey.TextLength / 2)
                ' Each pair is converted by ASCIIHexToHex. For example, "3F" gives 3*16 + 15 = 63.
                For x = 1 To EncryptionKey.TextLength Step 2
                    y = ASCIIHexToHex(Mid(EncryptionKey.Text, x, 2))
                    TempKey(n) = y
                    n += 1
                Next x

                If EncryptionGroup.Visible = True Then
                    Help.Text = "Writing Encryption Key"
                    ReadResults = SensorConfiguration.SetEncryptionKey(NCDComponent1, SensorAddressArray, 3, TempKey)
                    If SensorConfiguration.ResponseData.Valid = True Then
                        Help.Text = "New Encryption Key Stored"
                        EncryptionGroup.Visible = False
                        Refresh()
                    End If
                End If
            End If
            ' With no key to write the group is hidden here. A failed write leaves it shown, so a
            ' later click sends the key again.
            If EncryptionKey.TextLength = 0 Then EncryptionGroup.Visible = False
        Else
            ' With no key edit, the group is hidden and no key is sent.
            EncryptionGroup.Visible = False
        End If

        ' As in ReadConfig, Roll and Pitch are not needed to finish the write.
        If PanID.Visible = False Then
            If Delay.Visible = False Then
                If Destination.Visible = False Then
                    If PowerLevel.Visible = False Then
                        If Retries.Visible = False Then
                            Help.Text = ""
                            WriteConfiguration.Visible = False
                            ResetNotice.Visible = True
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Turns two hex characters into 0 to 255 as high nibble * 16 + low nibble. Any other length
    ''' prints a debug message and returns 0. A non-hex character counts as 0 through ASC2Hex, so
    ''' "G1" gives 1.
    ''' </summary>
    Function ASCIIHexToHex(ByVal ASCII As String)
        Dim Hex1 As Integer, Hex2 As Integer

        ASCIIHexToHex = 0
        If ASCII.Length <> 2 Then Debug.Print("Conversion Error: ASCII Must be 2 Characters Wide") : ASCIIHexToHex = 0 : Exit Function
        Hex1 = Asc(Mid(ASCII, 1, 1))
        Hex2 = Asc(Mid(ASCII, 2, 1))
        Hex1 = ASC2Hex(Hex1)
        Hex2 = ASC2Hex(Hex2)
        ASCIIHexToHex = Hex1 * 16 + Hex2
        ASCIIHexToHex = CInt(ASCIIHexToHex)
    End Function

    ''' <summary>
    ''' Maps a character code to its nibble: '0'-'9' minus 48, 'A'-'F' minus 55, 'a'-'f' minus 87,
    ''' and anything else gives 0. For example, 'b' (98) gives 98 - 87 = 11.
    ''' </summary>
    Function ASC2Hex(ByVal Hex As Integer)
        If Hex > 47 And Hex < 58 Then
            Hex = Hex - 48
            Return (Hex)
        ElseIf Hex > 64 And Hex < 71 Then
            Hex = Hex - 55
            Return (Hex)
        ElseIf Hex > 96 And Hex < 103 Then
            Hex = Hex - 87
            Return (Hex)
        Else
            Return (0)
        End If

    End Function

    ''' <summary>
    ''' Hiding every group makes ReadConfig treat all settings as unread, which forces a full
    ''' reread. NodeID reappears only after a valid destination read.
    ''' </summary>
    Private Sub ReadForced_Click(sender As Object, e As EventArgs) Handles ReadForced.Click
        PanID.Visible = False
        NodeID.Visible = False
        Destination.Visible = False
        Retries.Visible = False
        PowerLevel.Visible = False
        Delay.Visible = False
        Roll.Visible = False
        Pitch.Visible = False
        ReadConfig()
    End Sub
End Class
