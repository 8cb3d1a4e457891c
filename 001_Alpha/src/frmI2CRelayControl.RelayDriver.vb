' Pushes the form's desired pin directions and output levels to MCP23008 and MCP23017 I/O expander
' chips over I2C through NCDComponent1, reads input ports back into coloured on/off labels, and
' turns user clicks into changed button and label text. Each GPIO and Port field is paired with an
' _Old copy. RelayDriver writes a register only when the pair differs and then stores the new
' value, so repeated calls put nothing on the bus while nothing changes. Address_ValueChanged
' spoils every _Old copy so the next RelayDriver call rewrites all registers at the new address.
' Most click handlers edit control text and then call RefreshUI, and the AutoTest box switches
' Timer1 on and off.
Imports System.Security
Imports NCDLib.I2CAdvanced
Imports Alpha.NCDLib

Partial Public Class frmI2CRelayControl
    Inherits Form

    ''' <summary>
    ''' Holds two independent blocks chosen by the relay-count checkboxes. The 1, 2, 4 and 8 options
    ''' drive one MCP23008 at Address. The 16, 24 and 32 options drive ports A and B of an MCP23017
    ''' at Address (fields A and B) and ports A and B of a second MCP23017 at Address2 (fields C and
    ''' D). Within each block all direction registers are written before any output latch. No call's
    ''' result is checked, and the _Old copy is updated right after the call either way, so a value
    ''' is sent again only when it changes or when Address changes.
    ''' </summary>
    Sub RelayDriver()

        ' does the hardware exist
        If Relay1.Checked Or Relay2.Checked Or Relay4.Checked Or Relay8.Checked Then
            ' does the GPIO value need to change
            If GPIOA <> GPIOA_Old Then
                ' change just need to check if it has changed, if hardware
                ' not there or anything else, will know next time we check
                ' if the error happens, we will just know about it.
                ' assume its a good thing and keep moving on -- 
                I2CBasic.Chip.MCP23008.GPIO_SetDirection(NCDComponent1, Address.Value, GPIOA)

                ' last copy, gives us a trigger for next time
                GPIOA_Old = GPIOA

                ' pull-ups only when any pin is an input
                If GPIOA = 0 Then
                    ' A direction mask of 0 makes every pin an output, since on these chips a 1
                    ' bit marks an input, so pull-ups are switched off for the port. Example:
                    ' GPIOA = 0 sends False here.
                    I2CBasic.Chip.MCP23008.GPIO_PullUp(NCDComponent1, Address.Value, False)
                Else
                    ' The pull-up flag covers the whole port in one call, so any nonzero mask
                    ' turns pull-ups on for all eight pins, not just the input ones. Example:
                    ' GPIOA = &H03 (pins 0 and 1 inputs) sends True, and so does &HFF.
                    I2CBasic.Chip.MCP23008.GPIO_PullUp(NCDComponent1, Address.Value, True)
                End If
            End If

            ' does the PortA value need to change
            If PortA <> PortA_Old Then
                ' assume its a good thing and keep moving on -- 
                I2CBasic.Chip.MCP23008.GPIO_Write(NCDComponent1, Address.Value, PortA)
                ' last copy, gives us a trigger for next time
                PortA_Old = PortA
            End If
        End If

        ' does the hardware exist
        If Relay16.Checked Or Relay24.Checked Or Relay32.Checked Then

            ' does the GPIOA value need to change
            If GPIOA <> GPIOA_Old Then
                ' change just need to check if it has changed, if hardware
                ' not there or anything else, will know next time we check
                ' if the error happens, we will just know about it.
                ' assume its a good thing and keep moving on -- 
                I2CBasic.Chip.MCP23017.PortA.GPIO_SetDirection(NCDComponent1, Address.Value, GPIOA)

                ' last copy, gives us a trigger for next time
                GPIOA_Old = GPIOA

                ' pull-ups only when any pin is an input
                If GPIOA = 0 Then
                    ' Same zero-mask rule as the MCP23008 block, applied to port A of the MCP23017
                    ' at Address.
                    I2CBasic.Chip.MCP23017.PortA.GPIO_PullUp(NCDComponent1, Address.Value, False)
                Else
                    ' Any nonzero GPIOA, for example &H80 with only pin 7 an input, enables
                    ' pull-ups on this whole port.
                    I2CBasic.Chip.MCP23017.PortA.GPIO_PullUp(NCDComponent1, Address.Value, True)
                End If
            End If

            ' does the GPIOB value need to change
            If GPIOB <> GPIOB_Old Then
                ' change just need to check if it has changed, if hardware
                ' not there or anything else, will know next time we check
                ' if the error happens, we will just know about it.
                ' assume its a good thing and keep moving on -- 
                I2CBasic.Chip.MCP23017.PortB.GPIO_SetDirection(NCDComponent1, Address.Value, GPIOB)

                ' last copy, gives us a trigger for next time
                GPIOB_Old = GPIOB

                ' pull-ups only when any pin is an input
                If GPIOB = 0 Then
                    ' GPIOB drives port B of the same chip at Address, so a zero mask turns off
                    ' that port's pull-ups only and leaves port A as it was.
                    I2CBasic.Chip.MCP23017.PortB.GPIO_PullUp(NCDComponent1, Address.Value, False)
                Else
                    ' Nonzero GPIOB turns on port B pull-ups as a whole, independent of port A's
                    ' setting.
                    I2CBasic.Chip.MCP23017.PortB.GPIO_PullUp(NCDComponent1, Address.Value, True)
                End If
            End If

            ' does the GPIOC value need to change
            If GPIOC <> GPIOC_Old Then
                ' change just need to check if it has changed, if hardware
                ' not there or anything else, will know next time we check
                ' if the error happens, we will just know about it.
                ' assume its a good thing and keep moving on -- 
                I2CBasic.Chip.MCP23017.PortA.GPIO_SetDirection(NCDComponent1, Address2.Value, GPIOC)

                ' last copy, gives us a trigger for next time
                GPIOC_Old = GPIOC

                ' pull-ups only when any pin is an input
                If GPIOC = 0 Then
                    ' GPIOC goes to port A of the second chip, selected by Address2 rather than
                    ' Address, so both chips use the same port calls and differ only in address.
                    I2CBasic.Chip.MCP23017.PortA.GPIO_PullUp(NCDComponent1, Address2.Value, False)
                Else
                    ' Pull-ups on the second chip's port A follow GPIOC alone. Example: GPIOC =
                    ' &H01 sends True.
                    I2CBasic.Chip.MCP23017.PortA.GPIO_PullUp(NCDComponent1, Address2.Value, True)
                End If
            End If

            ' does the GPIOD value need to change
            If GPIOD <> GPIOD_Old Then
                ' change just need to check if it has changed, if hardware
                ' not there or anything else, will know next time we check
                ' if the error happens, we will just know about it.
                ' assume its a good thing and keep moving on -- 
                I2CBasic.Chip.MCP23017.PortB.GPIO_SetDirection(NCDComponent1, Address2.Value, GPIOD)

                ' last copy, gives us a trigger for next time
                GPIOD_Old = GPIOD

                ' pull-ups only when any pin is an input
                If GPIOD = 0 Then
                    ' GPIOD goes to port B of the chip at Address2. A mask of 0 means all eight of
                    ' its pins are outputs.
                    I2CBasic.Chip.MCP23017.PortB.GPIO_PullUp(NCDComponent1, Address2.Value, False)
                Else
                    ' Nonzero GPIOD enables port B pull-ups on the second chip.
                    I2CBasic.Chip.MCP23017.PortB.GPIO_PullUp(NCDComponent1, Address2.Value, True)
                End If
            End If


            ' does the PortA value need to change
            If PortA <> PortA_Old Then
                ' assume its a good thing and keep moving on -- 
                I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, Address.Value, PortA)
                ' last copy, gives us a trigger for next time
                PortA_Old = PortA
            End If

            ' does the PortB value need to change
            If PortB <> PortB_Old Then
                ' assume its a good thing and keep moving on -- 
                I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, Address.Value, PortB)
                ' last copy, gives us a trigger for next time
                PortB_Old = PortB
            End If

            ' does the PortC value need to change
            If PortC <> PortC_Old Then
                ' assume its a good thing and keep moving on -- 
                I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, Address2.Value, PortC)
                ' last copy, gives us a trigger for next time
                PortC_Old = PortC
            End If

            ' does the PortD value need to change
            If PortD <> PortD_Old Then
                ' assume its a good thing and keep moving on -- 
                I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, Address2.Value, PortD)
                ' last copy, gives us a trigger for next time
                PortD_Old = PortD
            End If

        End If

    End Sub

    ''' <summary>
    ''' Reads the MCP23008 input register at Address and shows bits 1 through 7 on InputStatus2 to
    ''' InputStatus8, bit n on InputStatus(n+1). Bit 0 has no label here. It runs only while Relay1,
    ''' Relay2 or Relay4 is checked. With only Relay8 or any of the 16/24/32 options checked,
    ''' nothing is read and the labels keep their old text.
    ''' </summary>
    Private Sub ReadGPIOA_Click(sender As Object, e As EventArgs) Handles ReadGPIOA.Click

        REM does the chip exist
        If Relay1.Checked Or Relay2.Checked Or Relay4.Checked Then
            ' Holds whatever GPIO_Read returns. Only an array of exactly one byte counts as a good
            ' read. Any other length leaves every status label and PortALabel untouched, with no
            ' message.
            Dim Port As Byte()
            ' Reads the chip at the current Address value, so after an address change this reads
            ' the new device.
            Port = I2CBasic.Chip.MCP23008.GPIO_Read(NCDComponent1, Address.Value)
            REM read success
            If Port.Length = 1 Then
                REM parse 1 bit at a time
                REM bit1
                If (Port(0) And &H2) = 2 Then
                    ' Each bit is masked and compared with its own weight, so a set bit shows "On"
                    ' in red and a clear bit shows "Off" in green. Example: Port(0) = &H06 sets
                    ' bits 1 and 2, so InputStatus2 and InputStatus3 read On and InputStatus4 to
                    ' InputStatus8 read Off.
                    InputStatus2.Text = "On"
                    InputStatus2.ForeColor = Color.Red
                Else
                    ' A clear bit 1 always rewrites both text and colour, so a label left red by
                    ' an earlier read turns green again.
                    InputStatus2.Text = "Off"
                    InputStatus2.ForeColor = Color.Green
                End If
                REM bit2
                If (Port(0) And &H4) = 4 Then
                    InputStatus3.Text = "On"
                    InputStatus3.ForeColor = Color.Red
                Else
                    InputStatus3.Text = "Off"
                    InputStatus3.ForeColor = Color.Green
                End If
                REM bit3
                If (Port(0) And &H8) = 8 Then
                    InputStatus4.Text = "On"
                    InputStatus4.ForeColor = Color.Red
                Else
                    InputStatus4.Text = "Off"
                    InputStatus4.ForeColor = Color.Green
                End If
                REM bit4
                If (Port(0) And &H10) = 16 Then
                    InputStatus5.Text = "On"
                    InputStatus5.ForeColor = Color.Red
                Else
                    InputStatus5.Text = "Off"
                    InputStatus5.ForeColor = Color.Green
                End If
                REM bit5
                If (Port(0) And &H20) = 32 Then
                    ' Bit 5, weight &H20 = 32. Example: Port(0) = &H21 turns InputStatus6 On,
                    ' while bit 0 of that value shows nowhere.
                    InputStatus6.Text = "On"
                    InputStatus6.ForeColor = Color.Red
                Else
                    InputStatus6.Text = "Off"
                    InputStatus6.ForeColor = Color.Green
                End If
                REM bit6
                If (Port(0) And &H40) = 64 Then
                    InputStatus7.Text = "On"
                    InputStatus7.ForeColor = Color.Red
                Else
                    InputStatus7.Text = "Off"
                    InputStatus7.ForeColor = Color.Green
                End If
                REM bit7
                If (Port(0) And &H80) = 128 Then
                    ' Top bit, weight &H80 = 128. With Port(0) = &H80 only InputStatus8 turns red.
                    InputStatus8.Text = "On"
                    InputStatus8.ForeColor = Color.Red
                Else
                    InputStatus8.Text = "Off"
                    InputStatus8.ForeColor = Color.Green
                End If

                ' Shows the raw byte in decimal, three spaces, then its binary text. Math resolves
                ' through the imports to a library helper, not System.Math, which has no such
                ' member. Example: a read of 6 shows "6" followed by its binary form.
                PortALabel.Text = Port(0).ToString & "   " & Math.DecToBinaryStringStandard(Port(0))

            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads port B of the second MCP23017 at Address2 and shows all eight bits on InputStatus25
    ''' through InputStatus32, bit n on InputStatus(25+n). It runs only while Relay24 is checked.
    ''' The 16 and 32 options leave these labels as they were.
    ''' </summary>
    Private Sub ReadGPIOD_Click(sender As Object, e As EventArgs) Handles ReadGPIOD.Click

        REM does the chip exist
        If Relay24.Checked Then
            ' Same rule as ReadGPIOA_Click: only a one-byte result updates the labels.
            Dim Port As Byte()
            ' Uses Address2, not Address, matching the chip RelayDriver sends GPIOD and PortD to.
            Port = I2CBasic.Chip.MCP23017.PortB.GPIO_Read(NCDComponent1, Address2.Value)
            REM read success
            If Port.Length = 1 Then
                REM parse 1 bit at a time
                REM bit0
                If (Port(0) And &H1) = 1 Then
                    ' Bit 0 appears here, unlike in ReadGPIOA_Click. Example: Port(0) = &H81 turns
                    ' InputStatus25 and InputStatus32 On in red and the six labels between them
                    ' Off in green.
                    InputStatus25.Text = "On"
                    InputStatus25.ForeColor = Color.Red
                Else
                    InputStatus25.Text = "Off"
                    InputStatus25.ForeColor = Color.Green
                End If
                REM bit1
                If (Port(0) And &H2) = 2 Then
                    InputStatus26.Text = "On"
                    InputStatus26.ForeColor = Color.Red
                Else
                    InputStatus26.Text = "Off"
                    InputStatus26.ForeColor = Color.Green
                End If
                REM bit2
                If (Port(0) And &H4) = 4 Then
                    InputStatus27.Text = "On"
                    InputStatus27.ForeColor = Color.Red
                Else
                    InputStatus27.Text = "Off"
                    InputStatus27.ForeColor = Color.Green
                End If
                REM bit3
                If (Port(0) And &H8) = 8 Then
                    InputStatus28.Text = "On"
                    InputStatus28.ForeColor = Color.Red
                Else
                    InputStatus28.Text = "Off"
                    InputStatus28.ForeColor = Color.Green
                End If
                REM bit4
                If (Port(0) And &H10) = 16 Then
                    ' Bit 4, weight 16. Port(0) = &H10 lights only InputStatus29.
                    InputStatus29.Text = "On"
                    InputStatus29.ForeColor = Color.Red
                Else
                    InputStatus29.Text = "Off"
                    InputStatus29.ForeColor = Color.Green
                End If
                REM bit5
                If (Port(0) And &H20) = 32 Then
                    InputStatus30.Text = "On"
                    InputStatus30.ForeColor = Color.Red
                Else
                    InputStatus30.Text = "Off"
                    InputStatus30.ForeColor = Color.Green
                End If
                REM bit6
                If (Port(0) And &H40) = 64 Then
                    InputStatus31.Text = "On"
                    InputStatus31.ForeColor = Color.Red
                Else
                    InputStatus31.Text = "Off"
                    InputStatus31.ForeColor = Color.Green
                End If
                REM bit7
                If (Port(0) And &H80) = 128 Then
                    InputStatus32.Text = "On"
                    InputStatus32.ForeColor = Color.Red
                Else
                    InputStatus32.Text = "Off"
                    InputStatus32.ForeColor = Color.Green
                End If

                ' Written only after a good read, so PortDLabel keeps its old text when the read
                ' fails or the box is unchecked.
                PortDLabel.Text = Port(0).ToString & "   " & Math.DecToBinaryStringStandard(Port(0))

            End If
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so this reset happens either way. Pins
    ''' 1 through 7 return to "Input" while GPIOA0 keeps its current text, and RefreshUI then runs.
    ''' </summary>
    Private Sub Relay1_CheckedChanged(sender As Object, e As EventArgs) Handles Relay1.CheckedChanged
        GPIOA1.Text = "Input"
        GPIOA2.Text = "Input"
        GPIOA3.Text = "Input"
        GPIOA4.Text = "Input"
        GPIOA5.Text = "Input"
        GPIOA6.Text = "Input"
        GPIOA7.Text = "Input"
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Resets pins 2 through 7 and leaves GPIOA0 and GPIOA1 alone. Across these handlers the
    ''' N-relay option resets pins N through 7.
    ''' </summary>
    Private Sub Relay2_CheckedChanged(sender As Object, e As EventArgs) Handles Relay2.CheckedChanged
        GPIOA2.Text = "Input"
        GPIOA3.Text = "Input"
        GPIOA4.Text = "Input"
        GPIOA5.Text = "Input"
        GPIOA6.Text = "Input"
        GPIOA7.Text = "Input"
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Following that pattern, pins 4 to 7 go back to "Input" and pins 0 to 3 keep their text.
    ''' </summary>
    Private Sub Relay4_CheckedChanged(sender As Object, e As EventArgs) Handles Relay4.CheckedChanged
        GPIOA4.Text = "Input"
        GPIOA5.Text = "Input"
        GPIOA6.Text = "Input"
        GPIOA7.Text = "Input"
        RefreshUI()
    End Sub

    ''' <summary>
    ''' By the same pattern the 8-relay option resets no pin, so only RefreshUI is called.
    ''' </summary>
    Private Sub Relay8_CheckedChanged(sender As Object, e As EventArgs) Handles Relay8.CheckedChanged
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Changes no GPIO button text and only calls RefreshUI.
    ''' </summary>
    Private Sub Relay16_CheckedChanged(sender As Object, e As EventArgs) Handles Relay16.CheckedChanged
        RefreshUI()
    End Sub

    ''' <summary>
    ''' All eight port D buttons return to "Input", on check and uncheck alike, before RefreshUI
    ''' runs.
    ''' </summary>
    Private Sub Relay24_CheckedChanged(sender As Object, e As EventArgs) Handles Relay24.CheckedChanged
        GPIOD0.Text = "Input"
        GPIOD1.Text = "Input"
        GPIOD2.Text = "Input"
        GPIOD3.Text = "Input"
        GPIOD4.Text = "Input"
        GPIOD5.Text = "Input"
        GPIOD6.Text = "Input"
        GPIOD7.Text = "Input"
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to GPIOA0 through Handles. The toggle compares exact
    ''' text: "Input" becomes "Output", and any other text becomes "Input". RefreshUI runs after
    ''' every click.
    ''' </summary>
    Private Sub GPIO0_Click(sender As Object, e As EventArgs) Handles GPIOA0.Click
        If GPIOA0.Text = "Input" Then
            GPIOA0.Text = "Output"
        Else
            GPIOA0.Text = "Input"
        End If
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Same toggle for GPIOA1. The GPIO2 to GPIO7 handlers below differ only in which button they
    ''' touch.
    ''' </summary>
    Private Sub GPIO1_Click(sender As Object, e As EventArgs) Handles GPIOA1.Click
        If GPIOA1.Text = "Input" Then
            GPIOA1.Text = "Output"
        Else
            GPIOA1.Text = "Input"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIO2_Click(sender As Object, e As EventArgs) Handles GPIOA2.Click
        If GPIOA2.Text = "Input" Then
            GPIOA2.Text = "Output"
        Else
            GPIOA2.Text = "Input"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIO3_Click(sender As Object, e As EventArgs) Handles GPIOA3.Click
        If GPIOA3.Text = "Input" Then
            GPIOA3.Text = "Output"
        Else
            GPIOA3.Text = "Input"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIO4_Click(sender As Object, e As EventArgs) Handles GPIOA4.Click
        If GPIOA4.Text = "Input" Then
            GPIOA4.Text = "Output"
        Else
            GPIOA4.Text = "Input"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIO5_Click(sender As Object, e As EventArgs) Handles GPIOA5.Click
        If GPIOA5.Text = "Input" Then
            GPIOA5.Text = "Output"
        Else
            GPIOA5.Text = "Input"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIO6_Click(sender As Object, e As EventArgs) Handles GPIOA6.Click
        If GPIOA6.Text = "Input" Then
            GPIOA6.Text = "Output"
        Else
            GPIOA6.Text = "Input"
        End If
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Last port A button. A click here alone is enough to change the state RefreshUI is called
    ''' with.
    ''' </summary>
    Private Sub GPIO7_Click(sender As Object, e As EventArgs) Handles GPIOA7.Click
        If GPIOA7.Text = "Input" Then
            GPIOA7.Text = "Output"
        Else
            GPIOA7.Text = "Input"
        End If
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Port B toggle with the same exact-text rule, but no RefreshUI call follows, so only the
    ''' button text changes here. GPIOB1 to GPIOB6 behave the same way.
    ''' </summary>
    Private Sub GPIOB0_Click(sender As Object, e As EventArgs) Handles GPIOB0.Click
        If GPIOB0.Text = "Input" Then
            GPIOB0.Text = "Output"
        Else
            GPIOB0.Text = "Input"
        End If
    End Sub

    Private Sub GPIOB1_Click(sender As Object, e As EventArgs) Handles GPIOB1.Click
        If GPIOB1.Text = "Input" Then
            GPIOB1.Text = "Output"
        Else
            GPIOB1.Text = "Input"
        End If
    End Sub

    Private Sub GPIOB2_Click(sender As Object, e As EventArgs) Handles GPIOB2.Click
        If GPIOB2.Text = "Input" Then
            GPIOB2.Text = "Output"
        Else
            GPIOB2.Text = "Input"
        End If
    End Sub

    Private Sub GPIOB3_Click(sender As Object, e As EventArgs) Handles GPIOB3.Click
        If GPIOB3.Text = "Input" Then
            GPIOB3.Text = "Output"
        Else
            GPIOB3.Text = "Input"
        End If
    End Sub

    ''' <summary>
    ''' Same text-only toggle for GPIOB4. Any later RefreshUI call, from another handler, is what
    ''' follows it.
    ''' </summary>
    Private Sub GPIOB4_Click(sender As Object, e As EventArgs) Handles GPIOB4.Click
        If GPIOB4.Text = "Input" Then
            GPIOB4.Text = "Output"
        Else
            GPIOB4.Text = "Input"
        End If
    End Sub

    Private Sub GPIOB5_Click(sender As Object, e As EventArgs) Handles GPIOB5.Click
        If GPIOB5.Text = "Input" Then
            GPIOB5.Text = "Output"
        Else
            GPIOB5.Text = "Input"
        End If
    End Sub

    Private Sub GPIOB6_Click(sender As Object, e As EventArgs) Handles GPIOB6.Click
        If GPIOB6.Text = "Input" Then
            GPIOB6.Text = "Output"
        Else
            GPIOB6.Text = "Input"
        End If
    End Sub

    ''' <summary>
    ''' GPIOB7 is the only port B handler here that follows its toggle with RefreshUI.
    ''' </summary>
    Private Sub GPIOB7_Click(sender As Object, e As EventArgs) Handles GPIOB7.Click
        If GPIOB7.Text = "Input" Then
            GPIOB7.Text = "Output"
        Else
            GPIOB7.Text = "Input"
        End If
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Wired to Address alone, yet it spoils the _Old copies of all four ports, including C and D,
    ''' which RelayDriver sends to Address2.
    ''' </summary>
    Private Sub Address_ValueChanged(sender As Object, e As EventArgs) Handles Address.ValueChanged
        ' 999 lies outside any 8-bit value, so each comparison in RelayDriver finds a change and
        ' every register is written again. Example: PortA = 0 against PortA_Old = 999 sends a
        ' write of 0 to the new address.
        PortA_Old = 999
        PortB_Old = 999
        PortC_Old = 999
        PortD_Old = 999
        ' The direction copies are spoiled too, so the new device gets directions and pull-ups
        ' before its outputs on the next RelayDriver pass.
        GPIOA_Old = 999
        GPIOB_Old = 999
        GPIOC_Old = 999
        GPIOD_Old = 999
        ' Called last, once every _Old copy holds 999.
        RefreshUI()
    End Sub

    ''' <summary>
    ''' The port D handlers are listed from bit 7 down to bit 0, but each one does the same thing:
    ''' exact "Input" becomes "Output", anything else becomes "Input", and RefreshUI then runs.
    ''' </summary>
    Private Sub GPIOD7_Click(sender As Object, e As EventArgs) Handles GPIOD7.Click
        If GPIOD7.Text = "Input" Then
            GPIOD7.Text = "Output"
        Else
            GPIOD7.Text = "Input"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIOD6_Click(sender As Object, e As EventArgs) Handles GPIOD6.Click
        If GPIOD6.Text = "Input" Then
            GPIOD6.Text = "Output"
        Else
            GPIOD6.Text = "Input"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIOD5_Click(sender As Object, e As EventArgs) Handles GPIOD5.Click
        If GPIOD5.Text = "Input" Then
            GPIOD5.Text = "Output"
        Else
            GPIOD5.Text = "Input"
        End If
        RefreshUI()
    End Sub

    ''' <summary>
    ''' GPIOD4 toggle. Its text is also reset to "Input" whenever Relay24 changes.
    ''' </summary>
    Private Sub GPIOD4_Click(sender As Object, e As EventArgs) Handles GPIOD4.Click
        If GPIOD4.Text = "Input" Then
            GPIOD4.Text = "Output"
        Else
            GPIOD4.Text = "Input"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIOD3_Click(sender As Object, e As EventArgs) Handles GPIOD3.Click
        If GPIOD3.Text = "Input" Then
            GPIOD3.Text = "Output"
        Else
            GPIOD3.Text = "Input"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIOD2_Click(sender As Object, e As EventArgs) Handles GPIOD2.Click
        If GPIOD2.Text = "Input" Then
            GPIOD2.Text = "Output"
        Else
            GPIOD2.Text = "Input"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIOD1_Click(sender As Object, e As EventArgs) Handles GPIOD1.Click
        If GPIOD1.Text = "Input" Then
            GPIOD1.Text = "Output"
        Else
            GPIOD1.Text = "Input"
        End If
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Lowest port D bit, same toggle and refresh.
    ''' </summary>
    Private Sub GPIOD0_Click(sender As Object, e As EventArgs) Handles GPIOD0.Click
        If GPIOD0.Text = "Input" Then
            GPIOD0.Text = "Output"
        Else
            GPIOD0.Text = "Input"
        End If
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Relay toggles test for "Off": "Off" becomes "On", and any other text becomes "Off".
    ''' RefreshUI runs after every click. RelayStatus2 to RelayStatus32 repeat this for their own
    ''' label.
    ''' </summary>
    Private Sub RelayStatus1_Click(sender As Object, e As EventArgs) Handles RelayStatus1.Click
        If RelayStatus1.Text = "Off" Then
            RelayStatus1.Text = "On"
        Else
            RelayStatus1.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus2_Click(sender As Object, e As EventArgs) Handles RelayStatus2.Click
        If RelayStatus2.Text = "Off" Then
            RelayStatus2.Text = "On"
        Else
            RelayStatus2.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus3_Click(sender As Object, e As EventArgs) Handles RelayStatus3.Click
        If RelayStatus3.Text = "Off" Then
            RelayStatus3.Text = "On"
        Else
            RelayStatus3.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus4_Click(sender As Object, e As EventArgs) Handles RelayStatus4.Click
        If RelayStatus4.Text = "Off" Then
            RelayStatus4.Text = "On"
        Else
            RelayStatus4.Text = "Off"
        End If
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Same On/Off toggle for the fifth relay label.
    ''' </summary>
    Private Sub RelayStatus5_Click(sender As Object, e As EventArgs) Handles RelayStatus5.Click
        If RelayStatus5.Text = "Off" Then
            RelayStatus5.Text = "On"
        Else
            RelayStatus5.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus6_Click(sender As Object, e As EventArgs) Handles RelayStatus6.Click
        If RelayStatus6.Text = "Off" Then
            RelayStatus6.Text = "On"
        Else
            RelayStatus6.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus7_Click(sender As Object, e As EventArgs) Handles RelayStatus7.Click
        If RelayStatus7.Text = "Off" Then
            RelayStatus7.Text = "On"
        Else
            RelayStatus7.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus8_Click(sender As Object, e As EventArgs) Handles RelayStatus8.Click
        If RelayStatus8.Text = "Off" Then
            RelayStatus8.Text = "On"
        Else
            RelayStatus8.Text = "Off"
        End If
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Ninth relay label, the first one past the eight an MCP23008 port can hold.
    ''' </summary>
    Private Sub RelayStatus9_Click(sender As Object, e As EventArgs) Handles RelayStatus9.Click
        If RelayStatus9.Text = "Off" Then
            RelayStatus9.Text = "On"
        Else
            RelayStatus9.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus10_Click(sender As Object, e As EventArgs) Handles RelayStatus10.Click
        If RelayStatus10.Text = "Off" Then
            RelayStatus10.Text = "On"
        Else
            RelayStatus10.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus11_Click(sender As Object, e As EventArgs) Handles RelayStatus11.Click
        If RelayStatus11.Text = "Off" Then
            RelayStatus11.Text = "On"
        Else
            RelayStatus11.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus12_Click(sender As Object, e As EventArgs) Handles RelayStatus12.Click
        If RelayStatus12.Text = "Off" Then
            RelayStatus12.Text = "On"
        Else
            RelayStatus12.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus13_Click(sender As Object, e As EventArgs) Handles RelayStatus13.Click
        If RelayStatus13.Text = "Off" Then
            RelayStatus13.Text = "On"
        Else
            RelayStatus13.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus14_Click(sender As Object, e As EventArgs) Handles RelayStatus14.Click
        If RelayStatus14.Text = "Off" Then
            RelayStatus14.Text = "On"
        Else
            RelayStatus14.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus15_Click(sender As Object, e As EventArgs) Handles RelayStatus15.Click
        If RelayStatus15.Text = "Off" Then
            RelayStatus15.Text = "On"
        Else
            RelayStatus15.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus16_Click(sender As Object, e As EventArgs) Handles RelayStatus16.Click
        If RelayStatus16.Text = "Off" Then
            RelayStatus16.Text = "On"
        Else
            RelayStatus16.Text = "Off"
        End If
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Seventeenth relay label, same toggle and refresh.
    ''' </summary>
    Private Sub RelayStatus17_Click(sender As Object, e As EventArgs) Handles RelayStatus17.Click
        If RelayStatus17.Text = "Off" Then
            RelayStatus17.Text = "On"
        Else
            RelayStatus17.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus18_Click(sender As Object, e As EventArgs) Handles RelayStatus18.Click
        If RelayStatus18.Text = "Off" Then
            RelayStatus18.Text = "On"
        Else
            RelayStatus18.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus19_Click(sender As Object, e As EventArgs) Handles RelayStatus19.Click
        If RelayStatus19.Text = "Off" Then
            RelayStatus19.Text = "On"
        Else
            RelayStatus19.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus20_Click(sender As Object, e As EventArgs) Handles RelayStatus20.Click
        If RelayStatus20.Text = "Off" Then
            RelayStatus20.Text = "On"
        Else
            RelayStatus20.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus21_Click(sender As Object, e As EventArgs) Handles RelayStatus21.Click
        If RelayStatus21.Text = "Off" Then
            RelayStatus21.Text = "On"
        Else
            RelayStatus21.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus22_Click(sender As Object, e As EventArgs) Handles RelayStatus22.Click
        If RelayStatus22.Text = "Off" Then
            RelayStatus22.Text = "On"
        Else
            RelayStatus22.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus23_Click(sender As Object, e As EventArgs) Handles RelayStatus23.Click
        If RelayStatus23.Text = "Off" Then
            RelayStatus23.Text = "On"
        Else
            RelayStatus23.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus24_Click(sender As Object, e As EventArgs) Handles RelayStatus24.Click
        If RelayStatus24.Text = "Off" Then
            RelayStatus24.Text = "On"
        Else
            RelayStatus24.Text = "Off"
        End If
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Relay label 25 uses the same toggle and refresh as every other RelayStatus handler.
    ''' </summary>
    Private Sub RelayStatus25_Click(sender As Object, e As EventArgs) Handles RelayStatus25.Click
        If RelayStatus25.Text = "Off" Then
            RelayStatus25.Text = "On"
        Else
            RelayStatus25.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus26_Click(sender As Object, e As EventArgs) Handles RelayStatus26.Click
        If RelayStatus26.Text = "Off" Then
            RelayStatus26.Text = "On"
        Else
            RelayStatus26.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus27_Click(sender As Object, e As EventArgs) Handles RelayStatus27.Click
        If RelayStatus27.Text = "Off" Then
            RelayStatus27.Text = "On"
        Else
            RelayStatus27.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus28_Click(sender As Object, e As EventArgs) Handles RelayStatus28.Click
        If RelayStatus28.Text = "Off" Then
            RelayStatus28.Text = "On"
        Else
            RelayStatus28.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus29_Click(sender As Object, e As EventArgs) Handles RelayStatus29.Click
        If RelayStatus29.Text = "Off" Then
            RelayStatus29.Text = "On"
        Else
            RelayStatus29.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus30_Click(sender As Object, e As EventArgs) Handles RelayStatus30.Click
        If RelayStatus30.Text = "Off" Then
            RelayStatus30.Text = "On"
        Else
            RelayStatus30.Text = "Off"
        End If
        RefreshUI()
    End Sub

    Private Sub RelayStatus31_Click(sender As Object, e As EventArgs) Handles RelayStatus31.Click
        If RelayStatus31.Text = "Off" Then
            RelayStatus31.Text = "On"
        Else
            RelayStatus31.Text = "Off"
        End If
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Last relay label, same exact-text toggle followed by RefreshUI.
    ''' </summary>
    Private Sub RelayStatus32_Click(sender As Object, e As EventArgs) Handles RelayStatus32.Click
        If RelayStatus32.Text = "Off" Then
            RelayStatus32.Text = "On"
        Else
            RelayStatus32.Text = "Off"
        End If
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Runs on every check change, so Timer1 follows the box both ways.
    ''' </summary>
    Private Sub AutoTest_CheckedChanged(sender As Object, e As EventArgs) Handles AutoTest.CheckedChanged
        ' Enabled mirrors Checked directly: checking starts Timer1 and unchecking stops it, with
        ' no other state touched.
        Timer1.Enabled = AutoTest.Checked
    End Sub
End Class
