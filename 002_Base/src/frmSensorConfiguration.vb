''' <summary>
''' Configures one wireless sensor over the controller in NCDComponent1: it waits for that sensor to
''' announce itself, reads its settings into the form, checks the user's edits and writes them back.
''' Unless Bypass is set, Load starts a timer that polls incoming frames until one from
''' SensorAddress carries the expected three marker bytes, then reveals the settings and calls
''' ReadConfig. Each setting's group box doubles as a status flag: ReadConfig shows a group once its
''' value is read, and the write handler hides it once the sensor accepts the new value. The
''' Broadcast checkbox and UIRules control which destination fields can be edited and whether
''' writing is allowed.
''' </summary>
Public Class frmSensorConfiguration
    Public NCDComponent1 As NCDEnterprise.NCDController
    Public SensorAddress As String
    Public SensorAddressArray(0 To 7) As Byte
    Public SensorType As Integer
    ''' <summary>
    ''' Shared, so every open instance of this form reads and replaces the same last captured frame.
    ''' </summary>
    Public Shared DataFrame As NCDLib.Wireless.S3B_API.SensorData = New NCDLib.Wireless.S3B_API.SensorData
    Public FormLoading As Boolean = True
    ''' <summary>
    ''' Destination address as last read from the sensor; leaving broadcast mode restores the last
    ''' four address fields from here.
    ''' </summary>
    Public LastKnownDestinationAddress(0 To 7) As Byte
    Public ElementChanged As Boolean = False
    Public SensorNodeID As Byte

    Private Sub frmSensorConfiguration_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' SensorAddress must be set by the caller before the form loads, because every read, write
        ' and frame check uses this 8-byte form of it.
        SensorAddressArray = NCDLib.Math.ConvertStringAddressToArray(SensorAddress)
        ' With Bypass the sensor is taken as already connected and is read at once; otherwise the
        ' timer polls every 3000 ms until the sensor answers.
        If Bypass = False Then
            Timer1.Interval = 3000
            Timer1.Start()
        Else
            Waiting.Text = "Connected: " & SensorAddress
            Waiting3.Visible = False
            Waiting2.Visible = False
            ConfigSettings.Visible = True
            ReadConfig()
        End If
        ' Set only after ReadConfig, so a Broadcast tick made during a bypassed load does not run
        ' the checkbox handler's field changes.
        FormLoading = False
    End Sub

    Private Sub frmfrmSensorConfiguration_Load(sender As Object, e As EventArgs) Handles Me.Closed
        Timer1.Stop()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' One capture per tick; frames that fail the address or marker checks are dropped, and the
        ' next tick tries again.
        DataFrame = NCDLib.Wireless.S3B_API.SensorDataCapture(NCDComponent1, "None")
        If DataFrame.Valid Then
            For i As Integer = 0 To 7
                ' Bytes 4 to 11 of the frame must match the sensor's address one for one; a single
                ' mismatch marks the frame invalid and shows the wrong-sensor message.
                If SensorAddressArray(i) <> DataFrame.CompleteFrame(i + 4) Then DataFrame.Valid = False
            Next
            If DataFrame.Valid Then
                Debug.Print(DataFrame.CompleteFrame(22).ToString)
                Debug.Print(DataFrame.CompleteFrame(23).ToString)
                Debug.Print(DataFrame.CompleteFrame(24).ToString)
                ' Only a frame whose bytes 22, 23 and 24 are 80, 71 and 77 stops the polling;
                ' other frames from this sensor are ignored.
                If DataFrame.CompleteFrame(22) = 80 Then
                    If DataFrame.CompleteFrame(23) = 71 Then
                        If DataFrame.CompleteFrame(24) = 77 Then
                            Waiting.Text = "Connected: " & SensorAddress
                            Waiting3.Visible = False
                            Waiting2.Visible = False
                            ConfigSettings.Visible = True
                            Timer1.Stop()
                            ReadConfig()
                        End If
                    End If
                End If
            Else
                Waiting.Text = "Incorrect Sensor...Try Again..."
            End If
        End If
    End Sub

    Private Sub ReadConfiguration(sender As Object, e As EventArgs) Handles ReadSensorConfig.Click
        ReadConfig()
    End Sub

    ''' <summary>
    ''' Reads only the groups still hidden, in a fixed order: PAN ID, retries, delay, power level,
    ''' then destination. A failed read leaves its group hidden, so clicking Read again retries only
    ''' the missing values.
    ''' </summary>
    Sub ReadConfig()
        ResetNotice.Visible = False
        ReadSensorConfig.Enabled = False
        Dim Config As New NCDLib.Wireless.S3B_API.SensorConfiguration.ResponseData
        If PanID.Visible = False Then
            Help.Text = "Reading PanID"
            Config = NCDLib.Wireless.S3B_API.SensorConfiguration.GetPanID(NCDComponent1, SensorAddressArray, 3)
            If Config.Valid Then
                PanID.Visible = True
                SetPanID.Value = Config.PanID
                Me.Refresh()
            End If
        End If
        If Retries.Visible = False Then
            Help.Text = "Reading Retries"
            Config = NCDLib.Wireless.S3B_API.SensorConfiguration.GetRetries(NCDComponent1, SensorAddressArray, 3)
            If Config.Valid Then
                Retries.Visible = True
                SetRetries.Value = Config.Retries
                Me.Refresh()
            End If
        End If
        If Delay.Visible = False Then
            Help.Text = "Reading Delay"
            Config = NCDLib.Wireless.S3B_API.SensorConfiguration.GetDelay(NCDComponent1, SensorAddressArray, 3)
            If Config.Valid Then
                Delay.Visible = True
                SetDelay.Value = Config.Delay
                Me.Refresh()
            End If
        End If
        If PowerLevel.Visible = False Then
            Help.Text = "Reading Transmission Power Level"
            Config = NCDLib.Wireless.S3B_API.SensorConfiguration.GetPowerLevel(NCDComponent1, SensorAddressArray, 3)
            If Config.Valid Then
                PowerLevel.Visible = True
                SetPowerLevel.Value = Config.PowerLevel
                Me.Refresh()
            End If
        End If
        If Destination.Visible = False Then
            Help.Text = "Reading Destination Address"
            ' A successful destination read also reveals the node ID, write button and encryption
            ' group. The node ID comes from SensorNodeID, which the caller sets, not from the
            ' sensor.
            Config = NCDLib.Wireless.S3B_API.SensorConfiguration.GetDestinationAddress(NCDComponent1, SensorAddressArray, 3)
            If Config.Valid Then
                Destination.Visible = True
                AD1.Value = Config.DestinationAddress(0)
                AD2.Value = Config.DestinationAddress(1)
                AD3.Value = Config.DestinationAddress(2)
                AD4.Value = Config.DestinationAddress(3)
                AD5.Value = Config.DestinationAddress(4)
                AD6.Value = Config.DestinationAddress(5)
                AD7.Value = Config.DestinationAddress(6)
                AD8.Value = Config.DestinationAddress(7)
                LastKnownDestinationAddress(0) = Config.DestinationAddress(0)
                LastKnownDestinationAddress(1) = Config.DestinationAddress(1)
                LastKnownDestinationAddress(2) = Config.DestinationAddress(2)
                LastKnownDestinationAddress(3) = Config.DestinationAddress(3)
                LastKnownDestinationAddress(4) = Config.DestinationAddress(4)
                LastKnownDestinationAddress(5) = Config.DestinationAddress(5)
                LastKnownDestinationAddress(6) = Config.DestinationAddress(6)
                LastKnownDestinationAddress(7) = Config.DestinationAddress(7)
                ' The address 0,0,255,255,0,0,0,0 is treated as broadcast mode. Any other value
                ' leaves the checkbox as it was.
                If AD1.Value = 0 Then
                    If AD2.Value = 0 Then
                        If AD3.Value = 255 Then
                            If AD4.Value = 255 Then
                                If AD5.Value = 0 Then
                                    If AD6.Value = 0 Then
                                        If AD7.Value = 0 Then
                                            If AD8.Value = 0 Then
                                                Broadcast.Checked = True
                                                Me.Refresh()
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                NodeID.Visible = True
                SetNodeID.Value = SensorNodeID
                WriteConfiguration.Visible = True
                EncryptionGroup.Visible = True
                Help.Text = "Read Successfully Completed"
            End If
        End If
        ' The completion message and write button are shown only once all five groups have been
        ' read, whether in this call or in earlier ones.
        If PanID.Visible Then
            If Delay.Visible Then
                If Destination.Visible Then
                    If PowerLevel.Visible Then
                        If Retries.Visible Then
                            Help.Text = "Read Successfully Completed"
                            WriteConfiguration.Visible = True
                        End If
                    End If
                End If
            End If
        End If
        ReadSensorConfig.Enabled = True
    End Sub

    Private Sub Broadcast_CheckedChanged(sender As Object, e As EventArgs) Handles Broadcast.CheckedChanged
        ' Skipped during load so that values read from the sensor are not overwritten or locked.
        If FormLoading = True Then Exit Sub
        ' Checking the box forces the broadcast pattern and locks all eight fields.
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
            ' Unchecking fixes the first four bytes at 0, 19, 162, 0 and restores the last four
            ' from the last read address; only those four are unlocked, so the first four stay
            ' disabled.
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
    Public EncryptionChanged As Boolean = False
    Private Sub EncryptionKey_TextChanged(sender As Object, e As EventArgs) Handles EncryptionKey.TextChanged
        EncryptionChanged = True
        UIRules()
    End Sub

    ''' <summary>
    ''' Recomputes whether writing is allowed, after any edit to the key or the PAN ID. Any error
    ''' disables the write button and leaves its message in Help; with no error the key turns blue
    ''' and Help is cleared.
    ''' </summary>
    Sub UIRules()
        Dim HexError As Boolean = False
        Dim ASCIICharacter As Integer
        ' Each character must be 0-9, A-F or a-f; anything else sets the error.
        For i As Integer = 1 To EncryptionKey.TextLength
            ASCIICharacter = Asc(Mid(EncryptionKey.Text, i, 1))
            If ASCIICharacter < 48 Then HexError = True 'digit 0 is at 48 as an ascii character
            If ASCIICharacter > 48 + 9 And ASCIICharacter < 65 Then HexError = True 'A is at 65
            If ASCIICharacter > 70 And ASCIICharacter < 97 Then HexError = True  'F is at 70 so in between F and a then error
            If ASCIICharacter > 102 Then HexError = True 'a is at 97 so > f is at 102 then error
        Next
        ' An empty key is allowed and means no key change. For example 32 hex characters pass,
        ' while 31 characters fail here even if every one is valid hex.
        If EncryptionKey.TextLength <> 32 And EncryptionKey.TextLength <> 0 Then
            Help.Text = "Store Disabled: Encryption Key Requires 32 HEX Characters."
            EncryptionKey.ForeColor = Color.Red
            HexError = True
        Else
            If HexError Then
                Help.Text = "Store Disabled: Valid Hex Characters Range from 0-9 and A-F ONLY."
                EncryptionKey.ForeColor = Color.Red
            End If
        End If
        ' PAN IDs 0 and 31693 are refused, but the message is set only if no key error came first,
        ' so the key message is the one the user sees.
        If SetPanID.Value = 31693 Or SetPanID.Value = 0 Then
            If HexError = False Then
                HexError = True
                Help.Text = "Invalid PAN ID Selected."
            End If
        End If
        If HexError = True Then
            WriteConfiguration.Enabled = False
        Else
            EncryptionKey.ForeColor = Color.Blue
            WriteConfiguration.Enabled = True
            Help.Text = ""
        End If
    End Sub

    Private Sub SetPanID_ValueChanged(sender As Object, e As EventArgs) Handles SetPanID.ValueChanged
        UIRules()
    End Sub
    Public Bypass As Boolean = False
    ''' <summary>
    ''' Writes only the groups still shown, in order: PAN ID, retries, destination or broadcast,
    ''' delay with node ID, power level, then encryption key. Each accepted write hides its group,
    ''' so a second click resends only what failed.
    ''' </summary>
    Private Sub WriteConfiguration_Click(sender As Object, e As EventArgs) Handles WriteConfiguration.Click
        Dim Config As New NCDLib.Wireless.S3B_API.SensorConfiguration.ResponseData
        If PanID.Visible Then
            Help.Text = "Writing PanID"
            Config = NCDLib.Wireless.S3B_API.SensorConfiguration.SetPanID(NCDComponent1, SensorAddressArray, 3, SetPanID.Value)
            If Config.Valid Then
                PanID.Visible = False
                Me.Refresh()
            End If

        End If
        If Retries.Visible Then
            Help.Text = "Writing Retries"
            Config = NCDLib.Wireless.S3B_API.SensorConfiguration.SetRetries(NCDComponent1, SensorAddressArray, 3, SetRetries.Value)
            If Config.Valid Then
                Retries.Visible = False
                Me.Refresh()
            End If
        End If
        ' In broadcast mode the sensor is sent a broadcast command instead of the eight address
        ' fields, whether or not the destination group is still shown.
        If Broadcast.Checked = False Then
            If Destination.Visible Then
                Help.Text = "Writing Destination Address"
                Dim DestAddress(0 To 7) As Byte
                DestAddress(0) = AD1.Value
                DestAddress(1) = AD2.Value
                DestAddress(2) = AD3.Value
                DestAddress(3) = AD4.Value
                DestAddress(4) = AD5.Value
                DestAddress(5) = AD6.Value
                DestAddress(6) = AD7.Value
                DestAddress(7) = AD8.Value
                Config = NCDLib.Wireless.S3B_API.SensorConfiguration.SetDestinationAddress(NCDComponent1, SensorAddressArray, 3, DestAddress)
                If Config.Valid Then
                    Destination.Visible = False
                    Me.Refresh()
                End If
            End If
        Else
            Help.Text = "Set to Broadcast Mode"
            Config = NCDLib.Wireless.S3B_API.SensorConfiguration.SetBroadcastMode(NCDComponent1, SensorAddressArray, 3)
            If Config.Valid Then
                Destination.Visible = False
                Me.Refresh()
            End If
        End If
        If Delay.Visible Then
            Help.Text = "Writing Delay"
            ' Delay and node ID go in one call, so both groups are hidden together when it
            ' succeeds.
            Config = NCDLib.Wireless.S3B_API.SensorConfiguration.SetDelay(NCDComponent1, SensorAddressArray, 3, SetDelay.Value, SetNodeID.Value)
            If Config.Valid Then
                Delay.Visible = False
                NodeID.Visible = False
                Me.Refresh()
            End If

        End If
        If PowerLevel.Visible Then
            Help.Text = "Writing Power Level"
            Config = NCDLib.Wireless.S3B_API.SensorConfiguration.SetPowerLevel(NCDComponent1, SensorAddressArray, 3, SetPowerLevel.Value)
            If Config.Valid Then
                PowerLevel.Visible = False
                Me.Refresh()
            End If
        End If
        ' A key is sent only if the text was edited and is not empty. A failed write leaves the
        ' group shown, so a later click sends the key again.
        If EncryptionChanged Then
            If EncryptionKey.TextLength > 0 Then
                ' An odd length gets a leading "0" so the text splits into whole pairs; for
                ' example "ABC" becomes "0ABC", which gives the bytes 10 and 188.
                If (EncryptionKey.TextLength And 1) = 1 Then
                    EncryptionKey.Text = "0" & EncryptionKey.Text
                Else
                    EncryptionKey.Text = EncryptionKey.Text
                End If
                ' Two hex characters make one byte, so the usual 32-character key gives 16 bytes.
                Dim DeviceKey((EncryptionKey.TextLength / 2 - 1)) As Byte
                Dim k As Integer = 0
                Dim Hex As Integer
                DeviceKey(0) = EncryptionKey.TextLength / 2
                ' Each pair of characters, taken left to right, is converted into the next byte of
                ' the key.
                For i As Integer = 1 To EncryptionKey.TextLength Step 2
                    Hex = ASCIIHexToHex(Mid(EncryptionKey.Text, i, 2))
                    DeviceKey(k) = Hex
                    k += 1
                Next
                If EncryptionGroup.Visible Then
                    Help.Text = "Writing Encryption Key"
                    Config = NCDLib.Wireless.S3B_API.SensorConfiguration.SetEncryptionKey(NCDComponent1, SensorAddressArray, 3, DeviceKey)
                    If Config.Valid Then
                        Help.Text = "New Encryption Key Stored"
                        EncryptionGroup.Visible = False
                        Me.Refresh()
                    End If
                End If
            End If
            ' An emptied key counts as nothing to store, so its group is hidden and does not block
            ' completion.
            If EncryptionKey.TextLength = 0 Then EncryptionGroup.Visible = False
        Else
            ' An unedited key is never sent, and its group is hidden straight away.
            EncryptionGroup.Visible = False
        End If
        ' The encryption group is not part of this check. Once the five settings are all written,
        ' the write button is hidden and the reset notice is shown.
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
    ''' Turns two hex characters into one byte value from 0 to 255; for example "A5" gives 10*16+5 =
    ''' 165. Input of any other length returns 0.
    ''' </summary>
    Function ASCIIHexToHex(ASCII As String) 'ASCII is 2 ASCII HEX Characters "00", "FF", "A5"
        Dim Hex As Integer = Nothing
        If ASCII.Length <> 2 Then Debug.Print("Conversion Error: ASCII Must be 2 Characters Wide") : Return 0
        Dim ASCIINumberHi As Integer = Asc(Mid(ASCII, 1, 1))
        Dim ASCIINumberLo As Integer = Asc(Mid(ASCII, 2, 1))
        Dim NumberHi As Integer = ASC2Hex(ASCIINumberHi)
        Dim NumberLo As Integer = ASC2Hex(ASCIINumberLo)
        Hex = (NumberHi * 16) + NumberLo
        Return Hex
    End Function

    ''' <summary>
    ''' Digits 48-57 subtract 48, uppercase A-F (65-70) subtract 55, and lowercase a-f (97-102)
    ''' subtract 87, so both "A" and "a" give 10. Any other code returns 0.
    ''' </summary>
    Function ASC2Hex(Hex As Integer)
        'this routine returns the hex value of ASCII digit passed to it as hex
        If Hex > 47 And Hex < 58 Then
            Hex = Hex - 48
            Return Hex
        End If
        If Hex > 64 And Hex < 71 Then
            Hex = Hex - 55
            Return Hex
        End If
        If Hex > 96 And Hex < 103 Then
            Hex = Hex - 87
            Return Hex
        End If
        Return 0
    End Function
End Class
