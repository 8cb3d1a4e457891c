' Reads and writes a controller's stored button-command table and global settings, and keeps the
' form's controls in step with them. ReadMemory fills BytesToTransmit and OutputChannelGrid from
' sixteen ten-byte rows starting at address 16. It then fills the mode, key-fob, LED, AD and Ref
' controls from a fourteen-byte block at 176. WriteMemory sends the same layout back with command
' 54 and expects an &H55 reply after each write. Storing validates the grid first, then locks the
' configuration mode and rechecks it before writing. Timer1 polls eight input bytes and is stopped
' around each exchange, and editing a setting starts Changes_Not_Stored_Timer, which only a
' completed store stops.
Imports NCDEnterprise

Partial Public Class frmKFX
    Inherits System.Windows.Forms.Form

    Sub btnReadMemory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadMemory.Click
        ' Timer1_Tick sends its own command on NCDComponent1, so the poll is paused to keep it
        ' from interleaving with the memory exchange.
        Timer1.Enabled = False
        ReadMemory()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' On a failed check, the progress bar and polling timer are restored and nothing is sent. On
    ''' success, the red marks are cleared, the configuration is locked and the mode shown, the
    ''' memory is written, and the "Changes Not Stored" flashing is stopped and its label hidden.
    ''' </summary>
    Private Sub btnStoreMemory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStoreMemory.Click
        Timer1.Enabled = False
        StoreProgress.Visible = True
        If ValidateMemoryCheck() = False Then
            MsgBox("Incorrect Data Entry")
            StoreProgress.Visible = False
            Timer1.Enabled = True
        Else
            ValidateMemoryCheckClear()
            LockConfigurationMode()
            CheckMode()
            WriteMemory()
            Changes_Not_Stored_Timer.Enabled = False
            Timer1.Enabled = True
            Label34.Visible = False
            StoreProgress.Visible = False
            ' WriteMemory drives the progress bar with row addresses (16 to 166) and then 200, so
            ' its value is reset once the bar is hidden again.
            StoreProgress.Value = 9
        End If

    End Sub

    Function Confirm()

        ' Returns the single byte read from the controller. DoEvents then lets the form process
        ' pending window messages before the caller continues.
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Application.DoEvents()

    End Function

    ''' <summary>
    ''' Each row request is 254, 53, address, 9 and returns ten bytes. Byte 0 is the row's transmit
    ''' count and bytes 1 to 9 fill that row's nine grid cells. The settings block is requested with
    ''' a count of 13 and returns fourteen bytes.
    ''' </summary>
    Sub ReadMemory()
        Dim I As Integer
        Dim Results(12) As Byte
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 53, 16, 9)
        Results = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 10)

        ' Rows sit ten bytes apart. Address 16 maps to j = 0, 26 to j = 1, and 166 to j = 15,
        ' giving sixteen rows.
        For Addr = 16 To 166 Step 10
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 53, Addr, 9)
            Results = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 10)
            ' A missing reply skips only this row, and its controls keep their previous contents.
            If Results Is Nothing Then GoTo NextAddr
            Dim j As Integer = ((Addr - 16) / 10)
            ' A row holds nine command bytes, so a stored count above 9 is shown as 9.
            If Results(0) > 9 Then Results(0) = 9
            BytesToTransmit(j).value = Results(0)

            For I = 1 To 9
                OutputChannelGrid(j)(I - 1).text = Results(I)
            Next
NextAddr:
        Next

        'Read ADValue, RA or RAW, Allow Mult. Sets, LED values

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 53, 176, 13)
        Results = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 14)
        ' If the settings block does not arrive, the mode, LED, AD and Ref controls are left
        ' unchanged.
        If Results Is Nothing Then Exit Sub

        ' Byte 0 selects the mode: 0 is RAW, 1 is API and 2 is RA. Any other value leaves the
        ' radio buttons as they were. The RAW case also sets the interval and group state
        ' directly, since RAW_CheckedChanged does nothing while FormLoading is True.
        If Results(0) = 0 Then RAW.Checked = True : TimeSlotInterval.Value = 0 : GroupBox9.Enabled = False
        If Results(0) = 1 Then API.Checked = True
        If Results(0) = 2 Then RA.Checked = True

        ' KeyFobButtons indexes 0 to 5 are accepted, and a larger stored value leaves the current
        ' selection.
        If Results(1) < 6 Then KeyFobButtons.SelectedIndex = Results(1)

        AllowMultipleCommands.Value = Results(2)
        TimeSlotInterval.Value = Results(3)


        LED1.Value = Results(4)
        LED2.Value = Results(5)
        LED3.Value = Results(6)
        LED4.Value = Results(7)

        LED5.Value = Results(8)
        LED6.Value = Results(9)
        LED7.Value = Results(10)
        LED8.Value = Results(11)

        ADValues.Value = Results(12)

        ' Byte 13 is a bit mask with bit 0 for Ref1 up to bit 7 for Ref8. For example, &H05 checks
        ' Ref1 and Ref3 and clears the rest.
        Ref1.Checked = ((Results(13) And 1) = 1)
        Ref2.Checked = ((Results(13) And 2) = 2)
        Ref3.Checked = ((Results(13) And 4) = 4)
        Ref4.Checked = ((Results(13) And 8) = 8)
        Ref5.Checked = ((Results(13) And 16) = 16)
        Ref6.Checked = ((Results(13) And 32) = 32)
        Ref7.Checked = ((Results(13) And 64) = 64)
        Ref8.Checked = ((Results(13) And 128) = 128)


    End Sub

    ''' <summary>
    ''' Mirrors ReadMemory's layout. For each row it writes the count plus nine cell bytes to the
    ''' row's address, then writes the fourteen-byte settings block to 176. A reply other than
    ''' &amp;H55 shows a message, but the loop still goes on to the remaining rows.
    ''' </summary>
    Sub WriteMemory()
        Dim I As Integer
        Dim eec_buttonOUT(0 To 14) As Byte
        Dim err As Integer
        Dim j As Integer
        For Addr = 16 To 166 Step 10
            StoreProgress.Value = Addr
            j = ((Addr - 16) / 10)
            eec_buttonOUT(0) = BytesToTransmit(j).value 'talk channel
            For I = 1 To 9
                ' Int on the cell text relies on ValidateMemoryCheck having passed, which
                ' btnStoreMemory_Click does before calling here.
                eec_buttonOUT(I) = Int(OutputChannelGrid(j)(I - 1).text) 'channel contacts
            Next
            NCDComponent1.Sleep(50)
            NCDComponent1.Sleep(250)
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 54, Addr, eec_buttonOUT(0), eec_buttonOUT(1), eec_buttonOUT(2), eec_buttonOUT(3), eec_buttonOUT(4), eec_buttonOUT(5), eec_buttonOUT(6), eec_buttonOUT(7), eec_buttonOUT(8), eec_buttonOUT(9))
            NCDComponent1.Sleep(50)
            NCDComponent1.Sleep(250)
            ' After each write, the controller's one-byte reply is read, and &H55 is taken as
            ' success.
            err = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If (err <> &H55) Then MsgBox("<1> Save Error, Please Try Saving Again.")
            Debug.Print(j.ToString)
            NCDComponent1.Sleep(20)
            NCDComponent1.Sleep(250)
        Next


        'Store ADValue, ModeofOperation, AllowMult. Sets, LED values

        If RAW.Checked = True Then eec_buttonOUT(0) = 0
        If API.Checked = True Then eec_buttonOUT(0) = 1
        If RA.Checked = True Then eec_buttonOUT(0) = 2

        Dim selkeyfobButtons As Byte
        ' With nothing selected, SelectedIndex is -1, which cannot go in a Byte, so 0 is stored
        ' instead.
        If KeyFobButtons.SelectedIndex < 0 Then
            selkeyfobButtons = 0
        Else
            selkeyfobButtons = KeyFobButtons.SelectedIndex
        End If
        eec_buttonOUT(1) = selkeyfobButtons
        eec_buttonOUT(2) = AllowMultipleCommands.Value
        eec_buttonOUT(3) = TimeSlotInterval.Value


        eec_buttonOUT(4) = LED1.Value
        eec_buttonOUT(5) = LED2.Value
        eec_buttonOUT(6) = LED3.Value
        eec_buttonOUT(7) = LED4.Value

        eec_buttonOUT(8) = LED5.Value
        eec_buttonOUT(9) = LED6.Value
        eec_buttonOUT(10) = LED7.Value
        eec_buttonOUT(11) = LED8.Value

        eec_buttonOUT(12) = ADValues.Value

        ' Rebuilds the Ref mask from zero. For example, Ref2 and Ref4 checked give 2 + 8 = 10.
        eec_buttonOUT(13) = 0
        If Ref1.Checked = True Then eec_buttonOUT(13) += 1
        If Ref2.Checked = True Then eec_buttonOUT(13) += 2
        If Ref3.Checked = True Then eec_buttonOUT(13) += 4
        If Ref4.Checked = True Then eec_buttonOUT(13) += 8
        If Ref5.Checked = True Then eec_buttonOUT(13) += 16
        If Ref6.Checked = True Then eec_buttonOUT(13) += 32
        If Ref7.Checked = True Then eec_buttonOUT(13) += 64
        If Ref8.Checked = True Then eec_buttonOUT(13) += 128

        StoreProgress.Value = 200
        NCDComponent1.Sleep(50)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 54, 176, eec_buttonOUT(0), eec_buttonOUT(1), eec_buttonOUT(2), eec_buttonOUT(3), eec_buttonOUT(4), eec_buttonOUT(5), eec_buttonOUT(6), eec_buttonOUT(7), eec_buttonOUT(8), eec_buttonOUT(9), eec_buttonOUT(10), eec_buttonOUT(11), eec_buttonOUT(12), eec_buttonOUT(13))
        Debug.Print(j.ToString)
        NCDComponent1.Sleep(50)
        err = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If (err <> &H55) Then MsgBox("<2> Save Error, Please Try Saving Again.")

    End Sub

    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim NewWIndow As New frmDeviceMode
        NewWIndow.NCDComponent1 = NCDComponent1
        NewWIndow.ShowDialog()
        CheckMode()
    End Sub

    Sub LockConfigurationMode()
        ' Sends a fixed command sequence and then reads the mode back, so the mode button reflects
        ' the controller's reply rather than the request.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, &H21, 140, 86, 120, 1)
        CheckMode()
    End Sub

    ''' <summary>
    ''' Asks for the mode with 254, &amp;H21 and reads one byte. &amp;H55 shows the locked run-mode
    ''' text in green, and &amp;H56 shows the changeable configuration text in pink. A result of -1
    ''' is treated as no communication, and any other value leaves the button as it is.
    ''' </summary>
    Sub CheckMode()
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, &H21)
        Dim err = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        If err = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        If err = &H55 Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
        End If

        If err = &H56 Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If

    End Sub

    Function GetEE(Addr As Integer)
        ' Sends command &H35 with only an address and reads one byte back through Confirm. A -1
        ' result is returned as 0, so a failed read cannot be told apart from a stored zero.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, &H35, Addr)
        GetEE = Confirm()
        If GetEE = -1 Then GetEE = 0
    End Function

    ''' <summary>
    ''' Polling is paused while the modal mode dialog shares NCDComponent1, and the mode is read
    ''' again once the dialog closes.
    ''' </summary>
    Private Sub btnChangeMode_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Timer1.Enabled = False
        Dim NewWIndow As New frmDeviceMode
        NewWIndow.NCDComponent1 = NCDComponent1
        NewWIndow.ShowDialog()
        CheckMode()
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' This shows the last strings NCDLib sent and received. When OneWay is True, a fixed notice
    ''' replaces the receive text.
    ''' </summary>
    Sub CMD_Data(Description As String, Component As String, OneWay As Boolean)
        ' Description and Component go straight to their labels, and the transmit and receive text
        ' come from NCDLib's record of the last exchange.
        CMD_Description.Text = Description
        If UsingAPI = True Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        Else
            CMD_Transmit.Text = NCDLib.GetLastTransmitString
        End If
        If OneWay = False Then
            CMD_Receive.Text = NCDLib.GetLastReceivingString
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component
    End Sub

    Public Sub LinkTo(ByVal Address As String)
        ' Any exception from Process.Start is caught and discarded, so a link that fails to open
        ' produces no message.
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("https://docs.example/scratchpad-memory-quick-start-guide/")
    End Sub

    Private Sub MORE_Click(sender As Object, e As EventArgs) Handles MORE.Click
        ' The button text doubles as the toggle state. "MORE" expands the form to 40 pixels past
        ' the bottom of GroupBox23, and "LESS" collapses it to the bottom of btnReadMemory.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + 40

        Else
            MORE.Text = "MORE"
            Me.Height = btnReadMemory.Top + btnReadMemory.Height
        End If
    End Sub

    ''' <summary>
    ''' Shows the first TX1C.Value of the nine closed-channel indicators and hides the rest. For
    ''' example, a value of 3 makes indices 0 to 2 visible and 3 to 8 hidden. The same pattern
    ''' repeats below for each open and closed list of rows 1 to 8.
    ''' </summary>
    Private Sub TX1C_ValueChanged(sender As Object, e As EventArgs) Handles TX1C.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX1C.Value Then
                OutputChannel_1_Closed(I).visible = True
            Else
                OutputChannel_1_Closed(I).visible = False
            End If
        Next
        ' Any edit starts the "Changes Not Stored" flashing until the next successful store.
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX1O_ValueChanged(sender As Object, e As EventArgs) Handles TX1O.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX1O.Value Then
                OutputChannel_1_Open(I).visible = True
            Else
                OutputChannel_1_Open(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX2C_ValueChanged(sender As Object, e As EventArgs) Handles TX2C.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX2C.Value Then
                OutputChannel_2_Closed(I).visible = True
            Else
                OutputChannel_2_Closed(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX2O_ValueChanged(sender As Object, e As EventArgs) Handles TX2O.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX2O.Value Then
                OutputChannel_2_Open(I).visible = True
            Else
                OutputChannel_2_Open(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX3C_ValueChanged(sender As Object, e As EventArgs) Handles TX3C.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX3C.Value Then
                OutputChannel_3_Closed(I).visible = True
            Else
                OutputChannel_3_Closed(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX3O_ValueChanged(sender As Object, e As EventArgs) Handles TX3O.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX3O.Value Then
                OutputChannel_3_Open(I).visible = True
            Else
                OutputChannel_3_Open(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX4C_ValueChanged(sender As Object, e As EventArgs) Handles TX4C.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX4C.Value Then
                OutputChannel_4_Closed(I).visible = True
            Else
                OutputChannel_4_Closed(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX4O_ValueChanged(sender As Object, e As EventArgs) Handles TX4O.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX4O.Value Then
                OutputChannel_4_Open(I).visible = True
            Else
                OutputChannel_4_Open(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX5C_ValueChanged(sender As Object, e As EventArgs) Handles TX5C.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX5C.Value Then
                OutputChannel_5_Closed(I).visible = True
            Else
                OutputChannel_5_Closed(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX5O_ValueChanged(sender As Object, e As EventArgs) Handles TX5O.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX5O.Value Then
                OutputChannel_5_Open(I).visible = True
            Else
                OutputChannel_5_Open(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX6C_ValueChanged(sender As Object, e As EventArgs) Handles TX6C.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX6C.Value Then
                OutputChannel_6_Closed(I).visible = True
            Else
                OutputChannel_6_Closed(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX6O_ValueChanged(sender As Object, e As EventArgs) Handles TX6O.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX6O.Value Then
                OutputChannel_6_Open(I).visible = True
            Else
                OutputChannel_6_Open(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX7C_ValueChanged(sender As Object, e As EventArgs) Handles TX7C.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX7C.Value Then
                OutputChannel_7_Closed(I).visible = True
            Else
                OutputChannel_7_Closed(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX7O_ValueChanged(sender As Object, e As EventArgs) Handles TX7O.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX7O.Value Then
                OutputChannel_7_Open(I).visible = True
            Else
                OutputChannel_7_Open(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX8C_ValueChanged(sender As Object, e As EventArgs) Handles TX8C.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX8C.Value Then
                OutputChannel_8_Closed(I).visible = True
            Else
                OutputChannel_8_Closed(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub TX8O_ValueChanged(sender As Object, e As EventArgs) Handles TX8O.ValueChanged
        For I = 0 To 8
            If (I + 1) <= TX8O.Value Then
                OutputChannel_8_Open(I).visible = True
            Else
                OutputChannel_8_Open(I).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub RA_CheckedChanged(sender As Object, e As EventArgs) Handles RA.CheckedChanged
        ' FormLoading stops these handlers from overwriting TimeSlotInterval and GroupBox9 while
        ' the form is being filled in. RA and API set the interval to 1 and enable the group, and
        ' RAW sets it to 0 and disables it.
        If FormLoading = True Then Exit Sub
        TimeSlotInterval.Value = 1
        GroupBox9.Enabled = True
    End Sub

    Private Sub RAW_CheckedChanged(sender As Object, e As EventArgs) Handles RAW.CheckedChanged
        If FormLoading = True Then Exit Sub
        TimeSlotInterval.Value = 0
        GroupBox9.Enabled = False
    End Sub

    Private Sub API_CheckedChanged(sender As Object, e As EventArgs) Handles API.CheckedChanged
        If FormLoading = True Then Exit Sub
        TimeSlotInterval.Value = 1
        GroupBox9.Enabled = True
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub Label39_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub KeyFobButtons_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KeyFobButtons.SelectedIndexChanged
        RefreshMultipleCommands()
    End Sub

    Private Sub AllowMultipleCommands_ValueChanged(sender As Object, e As EventArgs) Handles AllowMultipleCommands.ValueChanged
        RefreshMultipleCommands()
    End Sub
    ''' <summary>
    ''' Relabels the eight command slots with the key-fob button each one answers to. With multiple
    ''' commands off, slots map one to one. Otherwise, index 0 gives all eight to button 1, index 1
    ''' splits them four and four, index 2 splits them 3, 3, 2, index 3 gives pairs, and index 4
    ''' gives 2, 2, 2, 1, 1. With no selection, the labels are left as they were.
    ''' </summary>
    Sub RefreshMultipleCommands()
        If AllowMultipleCommands.Value = 0 Then
            Label32.Text = "Do Not Allow Multiple Commands"
        Else
            Label32.Text = "Allow Multiple Commands per Button"
        End If
        Changes_Not_Stored_Timer.Enabled = True
        If AllowMultipleCommands.Value = 0 Then
            'disable multiple commands
            KF1.Text = "KeyFob Button 1"
            KF2.Text = "KeyFob Button 2"
            KF3.Text = "KeyFob Button 3"
            KF4.Text = "KeyFob Button 4"
            KF5.Text = "KeyFob Button 5"
            KF6.Text = "KeyFob Button 6"
            KF7.Text = "KeyFob Button 7"
            KF8.Text = "KeyFob Button 8"
            KL1.Text = "1"
            KL2.Text = "2"
            KL3.Text = "3"
            KL4.Text = "4"
            KL5.Text = "5"
            KL6.Text = "6"
            KL7.Text = "7"
            KL8.Text = "8"
        Else
            'enable multiple commands
            If KeyFobButtons.SelectedIndex = 0 Then
                KF1.Text = "KeyFob Button 1"
                KF2.Text = "KeyFob Button 1"
                KF3.Text = "KeyFob Button 1"
                KF4.Text = "KeyFob Button 1"
                KF5.Text = "KeyFob Button 1"
                KF6.Text = "KeyFob Button 1"
                KF7.Text = "KeyFob Button 1"
                KF8.Text = "KeyFob Button 1"
                KL1.Text = "1"
                KL2.Text = "1"
                KL3.Text = "1"
                KL4.Text = "1"
                KL5.Text = "1"
                KL6.Text = "1"
                KL7.Text = "1"
                KL8.Text = "1"
            End If
            If KeyFobButtons.SelectedIndex = 1 Then
                KF1.Text = "KeyFob Button 1"
                KF2.Text = "KeyFob Button 1"
                KF3.Text = "KeyFob Button 1"
                KF4.Text = "KeyFob Button 1"
                KF5.Text = "KeyFob Button 2"
                KF6.Text = "KeyFob Button 2"
                KF7.Text = "KeyFob Button 2"
                KF8.Text = "KeyFob Button 2"
                KL1.Text = "1"
                KL2.Text = "1"
                KL3.Text = "1"
                KL4.Text = "1"
                KL5.Text = "2"
                KL6.Text = "2"
                KL7.Text = "2"
                KL8.Text = "2"
            End If
            If KeyFobButtons.SelectedIndex = 2 Then
                KF1.Text = "KeyFob Button 1"
                KF2.Text = "KeyFob Button 1"
                KF3.Text = "KeyFob Button 1"
                KF4.Text = "KeyFob Button 2"
                KF5.Text = "KeyFob Button 2"
                KF6.Text = "KeyFob Button 2"
                KF7.Text = "KeyFob Button 3"
                KF8.Text = "KeyFob Button 3"
                KL1.Text = "1"
                KL2.Text = "1"
                KL3.Text = "1"
                KL4.Text = "2"
                KL5.Text = "2"
                KL6.Text = "2"
                KL7.Text = "3"
                KL8.Text = "3"
            End If

            If KeyFobButtons.SelectedIndex = 3 Then
                KF1.Text = "KeyFob Button 1"
                KF2.Text = "KeyFob Button 1"
                KF3.Text = "KeyFob Button 2"
                KF4.Text = "KeyFob Button 2"
                KF5.Text = "KeyFob Button 3"
                KF6.Text = "KeyFob Button 3"
                KF7.Text = "KeyFob Button 4"
                KF8.Text = "KeyFob Button 4"
                KL1.Text = "1"
                KL2.Text = "1"
                KL3.Text = "2"
                KL4.Text = "2"
                KL5.Text = "3"
                KL6.Text = "3"
                KL7.Text = "4"
                KL8.Text = "4"
            End If

            If KeyFobButtons.SelectedIndex = 4 Then
                KF1.Text = "KeyFob Button 1"
                KF2.Text = "KeyFob Button 1"
                KF3.Text = "KeyFob Button 2"
                KF4.Text = "KeyFob Button 2"
                KF5.Text = "KeyFob Button 3"
                KF6.Text = "KeyFob Button 3"
                KF7.Text = "KeyFob Button 4"
                KF8.Text = "KeyFob Button 5"
                KL1.Text = "1"
                KL2.Text = "1"
                KL3.Text = "2"
                KL4.Text = "2"
                KL5.Text = "3"
                KL6.Text = "3"
                KL7.Text = "4"
                KL8.Text = "5"
            End If

        End If

        ' Index 5 turns multiple commands off. If the value was nonzero, setting it to 0 raises
        ' AllowMultipleCommands_ValueChanged, which runs this method again and restores the
        ' one-to-one labels.
        If KeyFobButtons.SelectedIndex = 5 Then
            AllowMultipleCommands.Enabled = False
            AllowMultipleCommands.Value = 0
        Else
            AllowMultipleCommands.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Every grid cell is stored as one byte (WriteMemory takes Int of its text), so each must hold
    ''' a whole number from 0 to 255. A cell that does not is marked red; False if any is marked.
    ''' </summary>
    Function ValidateMemoryCheck() As Boolean
        ' Every cell is checked rather than stopping at the first bad one, so all bad cells turn
        ' red. Cells marked earlier are not cleared here, and only ValidateMemoryCheckClear resets
        ' them after a successful check in the store path.
        ValidateMemoryCheck = True
        Dim Value As Integer
        For Each Row As ArrayList In OutputChannelGrid
            For Each Cell As TextBox In Row
                If Integer.TryParse(Cell.Text.Trim, Value) AndAlso Value >= 0 AndAlso Value <= 255 Then Continue For
                Cell.BackColor = Color.Red
                ValidateMemoryCheck = False
            Next
        Next
    End Function

    Sub ValidateMemoryCheckClear()
        For Each Row As ArrayList In OutputChannelGrid
            For Each Cell As TextBox In Row
                Cell.BackColor = SystemColors.Window
            Next
        Next
    End Sub

    ''' <summary>
    ''' Polls the eight inputs with the 8-bit bulk read (one byte per input) into the AD bars. The
    ''' timer stops for the exchange so a slow reply cannot start a second tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 166)
        Dim Dat() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)
        ' A missing or short reply leaves all eight bars at their previous values.
        If Dat IsNot Nothing AndAlso Dat.Length = 8 Then
            AD1.Value = Dat(0)
            AD2.Value = Dat(1)
            AD3.Value = Dat(2)
            AD4.Value = Dat(3)
            AD5.Value = Dat(4)
            AD6.Value = Dat(5)
            AD7.Value = Dat(6)
            AD8.Value = Dat(7)
        End If
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Flashes "Changes Not Stored" once a second until a store turns the timer off.
    ''' </summary>
    Private Sub Changes_Not_Stored_Timer_Tick(sender As Object, e As EventArgs) Handles Changes_Not_Stored_Timer.Tick
        Label34.Visible = Not Label34.Visible
    End Sub

    ''' <summary>
    ''' The AD value and all eight Ref boxes share this handler, so changing any of them starts the
    ''' unsaved-changes flashing.
    ''' </summary>
    Private Sub ADValues_ValueChanged(sender As Object, e As EventArgs) Handles ADValues.ValueChanged, Ref1.CheckedChanged, Ref2.CheckedChanged, Ref3.CheckedChanged, Ref4.CheckedChanged, Ref5.CheckedChanged, Ref6.CheckedChanged, Ref7.CheckedChanged, Ref8.CheckedChanged
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' "Set to 3" / "Set to 9": every press and release command gets that many bytes.
    ''' </summary>
    Private Sub Set3_Click(sender As Object, e As EventArgs) Handles Set3.Click, Set9.Click
        For Each TX As NumericUpDown In BytesToTransmit
            ' Clicking Set3 gives 3, and the only other handled sender, Set9, gives 9.
            TX.Value = If(sender Is Set3, 3, 9)
        Next
    End Sub

    ''' <summary>
    ''' SETUP builds one command line (odd buttons press, even release, in BytesToTransmit order) in
    ''' the command builder, as the timer and macro screens do. The builder holds up to 8 bytes.
    ''' </summary>
    Private Sub Setup_Click(sender As Object, e As EventArgs) Handles Setup1.Click, Setup2.Click, Setup3.Click, Setup4.Click, Setup5.Click, Setup6.Click, Setup7.Click, Setup8.Click, Setup9.Click, Setup10.Click, Setup11.Click, Setup12.Click, Setup13.Click, Setup14.Click, Setup15.Click, Setup16.Click
        ' The row index comes from the late-bound control name after "Setup". For example,
        ' "Setup12" gives "12" and j = 11.
        Dim j As Integer = CInt(sender.Name.Substring(5)) - 1
        ' Validation runs first so that the Int calls below always receive parseable text.
        If ValidateMemoryCheck() = False Then MsgBox("Incorrect Data Entry") : Exit Sub
        Dim CF As New frmCommandBuilder
        ' The count is capped to fit the builder. A row count of 9 is passed as 8, and the ninth
        ' grid cell is neither passed nor changed.
        CF.CommandArray(0) = System.Math.Min(BytesToTransmit(j).Value, 8)
        For I = 1 To 8
            CF.CommandArray(I) = Int(OutputChannelGrid(j)(I - 1).text)
        Next
        If CF.ShowDialog = DialogResult.OK Then
            ' The row is updated only when the builder returns OK. Its count and first eight cells
            ' are then replaced with the builder's values.
            BytesToTransmit(j).value = CF.CommandArray(0)
            For I = 1 To 8
                OutputChannelGrid(j)(I - 1).text = CF.CommandArray(I).ToString
            Next
        End If
    End Sub

    ''' <summary>
    ''' The code holds no endNode command bytes: this selects the NCD API protocol for an endNode
    ''' target and leaves the command lines to the SETUP buttons.
    ''' </summary>
    Private Sub endNode_Click(sender As Object, e As EventArgs) Handles endNode.Click
        ' Checking API raises API_CheckedChanged, which sets TimeSlotInterval to 1, enables
        ' GroupBox9 and starts the unsaved-changes flashing, unless FormLoading is True.
        API.Checked = True
    End Sub
End Class
