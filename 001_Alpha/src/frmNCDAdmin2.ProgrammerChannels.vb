Partial Public Class frmNcdAdmin2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Drives exactly one of 32 outputs on two MCP23017 expanders at addresses 32 and 33. Each
    ''' expander has two 8-bit ports, so channels 1-8 go to PortA of 32, 9-16 to PortB of 32, 17-24
    ''' to PortA of 33 and 25-32 to PortB of 33. NCDComponent1 must already be set, because every
    ''' call goes through it.
    ''' </summary>
    Public Sub SetProgrammerChannel(Channel As Integer)
        ' The direction is set on all four ports on every call, before any write, so the writes
        ' below act as outputs even if the expanders have been reset since the last call.
        NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_SetDirection(NCDComponent1, 32, NCDLib.I2CBasic.Chip.MCP23017.GPIO_Direction.OUTPUT)
        ' All four direction settings are sent on every call, even for channel 0 or a number that
        ' no case matches, so the expanders are set up even when no write follows.
        NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_SetDirection(NCDComponent1, 32, NCDLib.I2CBasic.Chip.MCP23017.GPIO_Direction.OUTPUT)
        ' Address 33 is set up after address 32, in the same PortA-then-PortB order that every
        ' case below uses for its writes.
        NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_SetDirection(NCDComponent1, 33, NCDLib.I2CBasic.Chip.MCP23017.GPIO_Direction.OUTPUT)
        NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_SetDirection(NCDComponent1, 33, NCDLib.I2CBasic.Chip.MCP23017.GPIO_Direction.OUTPUT)
        ' Passed to NCDComponent1.Sleep after the ports are written, so the caller waits this long
        ' before doing anything else.
        Dim Dly As Integer = 250

        ' The port is chosen by (Channel - 1) \ 8 and the value is 2 ^ ((Channel - 1) Mod 8). For
        ' channel 11 that is port index 1 (PortB of 32) with bit 2, so the value is 4. For channel
        ' 20 it is port index 2 (PortA of 33) with bit 3, so the value is 8. Each case writes all
        ' four ports, which clears every other output and leaves at most one active.
        Select Case (Channel)
            ' Channel 0 writes zero to all four ports, so every output is off.
            Case 0
                ' Each case writes the ports in a fixed order: PortA of 32, PortB of 32, PortA of
                ' 33, then PortB of 33. Any change to that order changes which outputs overlap
                ' between two writes.
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 1
                ' Channel 1 is bit 0 of PortA on address 32: (1 - 1) \ 8 = 0 and 2 ^ 0 = 1.
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 1)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 2
                ' Channel 2 gives (2 - 1) \ 8 = 0 and (2 - 1) Mod 8 = 1, so bit 1 of PortA on 32
                ' is set and the value is 2.
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 2)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 3
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 4)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 4
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 8)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 5
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 16)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 6
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 32)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 7
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 64)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 8
                ' Channel 8 is the highest bit of the first port: (8 - 1) Mod 8 = 7 and 2 ^ 7 =
                ' 128. Channel 9 moves to the next port.
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 128)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 9
                ' Going from channel 1 to channel 9, PortA of 32 is cleared here before PortB of
                ' 32 is set, so no output is on between the two writes. Going the other way, from
                ' 9 to 1, case 1 sets PortA of 32 before it clears PortB of 32, so both outputs
                ' are on until the second write.
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                ' Channel 9 starts PortB of 32 again at bit 0: (9 - 1) \ 8 = 1 and (9 - 1) Mod 8 =
                ' 0, so the value is 1.
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 1)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 10
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 2)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 11
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 4)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 12
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 8)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 13
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 16)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 14
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 32)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 15
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 64)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 16
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                ' Channel 16 is the last channel on address 32, bit 7 of PortB, with value 128.
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 128)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 17
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                ' Channel 17 is the first channel on address 33: (17 - 1) \ 8 = 2 selects PortA of
                ' 33, and bit 0 gives the value 1.
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 1)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 18
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 2)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 19
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 4)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 20
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 8)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 21
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 16)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 22
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 32)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 23
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 64)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 24
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 128)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 0)
            Case 25
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                ' Channel 25 gives port index 3, which is PortB of 33, with bit 0, so the value is
                ' 1.
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 1)
            Case 26
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 2)
            Case 27
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 4)
            Case 28
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 8)
            Case 29
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 16)
            Case 30
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 32)
            Case 31
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 64)
            Case 32
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 32, 0)
                NCDLib.I2CBasic.Chip.MCP23017.PortA.GPIO_Write(NCDComponent1, 33, 0)
                ' Channel 32 is the last case. (32 - 1) \ 8 = 3 and (32 - 1) Mod 8 = 7, so PortB
                ' of 33 gets 128. Channel 33 would give port index 4, and no port exists for it.
                NCDLib.I2CBasic.Chip.MCP23017.PortB.GPIO_Write(NCDComponent1, 33, 128)

        End Select
        ' The pause runs on every call, including channel 0. It also runs for values below 0 or
        ' above 32, which match no case, write nothing and leave the previous output active.
        NCDComponent1.Sleep(Dly)

    End Sub
    ''' <summary>
    ''' FirmwarePath is joined to each file name by plain concatenation, with no separator added, so
    ''' it must end in a backslash for these paths to resolve. This image sits directly in
    ''' FirmwarePath, not in a subfolder.
    ''' </summary>
    Private Sub R16xPROXR_Click(sender As System.Object, e As System.EventArgs) Handles R16xPROXR.Click

        ' Programs the fixed PRO_XR_V18 image for PIC16F648A before SelectTest(4) runs, so the
        ' test is chosen only after ProgramME returns.
        Call ProgramME(FirmwarePath & "PRO_XR_V18.HEX -DPIC16F648A")
        ' SelectTest gets the same argument 4 here as in ZPOT_Click, so both buttons lead to the
        ' same test after programming.
        Call SelectTest(4)
    End Sub
    ''' <summary>
    ''' Clears all 32 boxes first, so afterwards exactly FirstProgrammer..LastProgrammer is ticked
    ''' and nothing outside it.
    ''' </summary>
    Private Sub Activate_Click(sender As System.Object, e As System.EventArgs) Handles Activate.Click
        ' For example, after a range of 1-20 and then Activate with 5-10, boxes 1-4 and 11-20 are
        ' cleared here and only 5-10 end up ticked.
        Programmer1.Checked = False
        Programmer2.Checked = False
        Programmer3.Checked = False
        Programmer4.Checked = False
        Programmer5.Checked = False
        Programmer6.Checked = False
        Programmer7.Checked = False
        Programmer8.Checked = False
        Programmer9.Checked = False
        Programmer10.Checked = False
        Programmer11.Checked = False
        Programmer12.Checked = False
        Programmer13.Checked = False
        Programmer14.Checked = False
        Programmer15.Checked = False
        Programmer16.Checked = False
        Programmer17.Checked = False
        Programmer18.Checked = False
        Programmer19.Checked = False
        Programmer20.Checked = False
        Programmer21.Checked = False
        Programmer22.Checked = False
        Programmer23.Checked = False
        Programmer24.Checked = False
        Programmer25.Checked = False
        Programmer26.Checked = False
        Programmer27.Checked = False
        Programmer28.Checked = False
        Programmer29.Checked = False
        Programmer30.Checked = False
        Programmer31.Checked = False
        Programmer32.Checked = False

        ' i and j hold the rounded range ends, and x is the loop counter that is compared against
        ' each box number.
        Dim i As Integer
        Dim j As Integer
        Dim x As Integer

        ' CInt rounds the control's Decimal value to the nearest whole number, with halves going
        ' to the even number.
        i = CInt(FirstProgrammer.Value)
        ' Both ends are read once before the loop, and a VB For loop evaluates its end value only
        ' once, so the loop runs over the range as it stood when the button was clicked.
        j = CInt(LastProgrammer.Value)

        ' Inclusive range. If FirstProgrammer is greater than LastProgrammer, the loop does not
        ' run and every box stays cleared. Numbers outside 1-32 match no box and are passed over.
        For x = i To j

            ' Every test runs on each pass, but only the one whose number equals x fires, so each
            ' pass ticks at most one box. A range of 3-5 makes three passes that tick boxes 3, 4
            ' and 5.
            If x = 1 Then Programmer1.Checked = True
            If x = 2 Then Programmer2.Checked = True
            If x = 3 Then Programmer3.Checked = True
            If x = 4 Then Programmer4.Checked = True
            If x = 5 Then Programmer5.Checked = True
            If x = 6 Then Programmer6.Checked = True
            If x = 7 Then Programmer7.Checked = True
            If x = 8 Then Programmer8.Checked = True
            If x = 9 Then Programmer9.Checked = True
            If x = 10 Then Programmer10.Checked = True
            If x = 11 Then Programmer11.Checked = True
            If x = 12 Then Programmer12.Checked = True
            If x = 13 Then Programmer13.Checked = True
            If x = 14 Then Programmer14.Checked = True
            If x = 15 Then Programmer15.Checked = True
            If x = 16 Then Programmer16.Checked = True
            If x = 17 Then Programmer17.Checked = True
            If x = 18 Then Programmer18.Checked = True
            If x = 19 Then Programmer19.Checked = True
            If x = 20 Then Programmer20.Checked = True
            If x = 21 Then Programmer21.Checked = True
            If x = 22 Then Programmer22.Checked = True
            If x = 23 Then Programmer23.Checked = True
            If x = 24 Then Programmer24.Checked = True
            If x = 25 Then Programmer25.Checked = True
            If x = 26 Then Programmer26.Checked = True
            If x = 27 Then Programmer27.Checked = True
            If x = 28 Then Programmer28.Checked = True
            If x = 29 Then Programmer29.Checked = True
            If x = 30 Then Programmer30.Checked = True
            If x = 31 Then Programmer31.Checked = True
            ' Box 32 is the highest number tested. With a range of 30-40, passes 33 to 40 match
            ' nothing, so only boxes 30-32 are ticked.
            If x = 32 Then Programmer32.Checked = True

        Next


    End Sub

    ''' <summary>
    ''' Unlike Activate, this clears only the boxes in the range and leaves every other box as it
    ''' was.
    ''' </summary>
    Private Sub Deactivate_Click(sender As System.Object, e As System.EventArgs) Handles Deactivate.Click
        ' The same three locals and the same reading of the range are used as in Activate_Click,
        ' so both buttons act on the same set of boxes for the same control values.
        Dim i As Integer
        Dim j As Integer
        Dim x As Integer

        ' The same CInt rounding applies, so a first value of 2.5 becomes 2 and 3.5 becomes 4.
        i = CInt(FirstProgrammer.Value)
        j = CInt(LastProgrammer.Value)

        ' If FirstProgrammer is greater than LastProgrammer, the loop does not run and no box
        ' changes.
        For x = i To j

            ' For example, with boxes 1-10 ticked and a range of 4-6, only boxes 4, 5 and 6 are
            ' cleared; boxes 1-3 and 7-10 stay ticked.
            If x = 1 Then Programmer1.Checked = False
            If x = 2 Then Programmer2.Checked = False
            If x = 3 Then Programmer3.Checked = False
            If x = 4 Then Programmer4.Checked = False
            If x = 5 Then Programmer5.Checked = False
            If x = 6 Then Programmer6.Checked = False
            If x = 7 Then Programmer7.Checked = False
            If x = 8 Then Programmer8.Checked = False
            If x = 9 Then Programmer9.Checked = False
            If x = 10 Then Programmer10.Checked = False
            If x = 11 Then Programmer11.Checked = False
            If x = 12 Then Programmer12.Checked = False
            If x = 13 Then Programmer13.Checked = False
            If x = 14 Then Programmer14.Checked = False
            If x = 15 Then Programmer15.Checked = False
            If x = 16 Then Programmer16.Checked = False
            If x = 17 Then Programmer17.Checked = False
            If x = 18 Then Programmer18.Checked = False
            If x = 19 Then Programmer19.Checked = False
            If x = 20 Then Programmer20.Checked = False
            If x = 21 Then Programmer21.Checked = False
            If x = 22 Then Programmer22.Checked = False
            If x = 23 Then Programmer23.Checked = False
            If x = 24 Then Programmer24.Checked = False
            If x = 25 Then Programmer25.Checked = False
            If x = 26 Then Programmer26.Checked = False
            If x = 27 Then Programmer27.Checked = False
            If x = 28 Then Programmer28.Checked = False
            If x = 29 Then Programmer29.Checked = False
            If x = 30 Then Programmer30.Checked = False
            If x = 31 Then Programmer31.Checked = False
            ' Numbers above 32, or below 1, pass through all the tests with no effect, as they do
            ' in Activate_Click.
            If x = 32 Then Programmer32.Checked = False

        Next

    End Sub
    ''' <summary>
    ''' The file name comes from the text of the item selected in FirmwareList2, so an item showing
    ''' ABC loads endNode\ABC.HEX.
    ''' </summary>
    Private Sub PICProgram_Click(sender As System.Object, e As System.EventArgs) Handles PICProgram.Click

        ' The text passed to ProgramME is the image path followed by a -D chip option. An image
        ' from the endNode folder is always sent with PIC18F46K22.
        Call ProgramME(FirmwarePath + "endNode\" + FirmwareList2.SelectedItem + ".HEX -DPIC18F46K22")
    End Sub
    ''' <summary>
    ''' Enables the endNode program button once an image is chosen. The CPU label shows the same
    ''' chip that PICProgram_Click puts in its -D option.
    ''' </summary>
    Private Sub FirmwareList2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles FirmwareList2.SelectedIndexChanged
        ' The button is only ever enabled in this handler and is never disabled here, so it stays
        ' available after the first selection.
        PICProgram.Enabled = True
        ' FirmwareList3_SelectedIndexChanged also writes this label, with PIC18F14K22, so the
        ' label shows the chip of whichever of the two handlers ran last.
        CPU.Text = "PIC18F46K22"
    End Sub
    ''' <summary>
    ''' Each Push handler differs only in the interface and the channel count in the file name (1,
    ''' 2, 4 or 8). All of them load from the Push folder and target PIC18F14K22.
    ''' </summary>
    Private Sub MirCC1x_S3B_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC1x_S3B_Push.Click
        ' File names follow PushAlert_<interface>_<n>-Channel.HEX. This is the 1-channel group for
        ' the S3B interface.
        Call ProgramME(FirmwarePath & "Push\PushAlert_S3B_1-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC1x_Serial_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC1x_Serial_Push.Click
        ' The Serial and USB variants change only the interface part of the file name.
        Call ProgramME(FirmwarePath & "Push\PushAlert_Serial_1-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC1x_USB_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC1x_USB_Push.Click
        Call ProgramME(FirmwarePath & "Push\PushAlert_USB_1-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC1x_WiFi_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC1x_WiFi_Push.Click
        ' The Wi-Fi handlers spell that part of the file name WIFI, in capitals, while the control
        ' names use WiFi.
        Call ProgramME(FirmwarePath & "Push\PushAlert_WIFI_1-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC1x_Ethernet_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC1x_Ethernet_Push.Click
        ' Ethernet closes each channel-count group. The same five interfaces repeat, in the same
        ' order, for 2, 4 and 8 channels.
        Call ProgramME(FirmwarePath & "Push\PushAlert_Ethernet_1-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC2x_S3B_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC2x_S3B_Push.Click
        ' The 2-channel group starts here. Only the number before -Channel differs from the
        ' 1-channel handler above.
        Call ProgramME(FirmwarePath & "Push\PushAlert_S3B_2-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC2x_Serial_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC2x_Serial_Push.Click
        Call ProgramME(FirmwarePath & "Push\PushAlert_Serial_2-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC2x_USB_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC2x_USB_Push.Click
        Call ProgramME(FirmwarePath & "Push\PushAlert_USB_2-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC2x_WiFi_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC2x_WiFi_Push.Click
        Call ProgramME(FirmwarePath & "Push\PushAlert_WIFI_2-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC2x_Ethernet_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC2x_Ethernet_Push.Click
        Call ProgramME(FirmwarePath & "Push\PushAlert_Ethernet_2-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC4x_S3B_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC4x_S3B_Push.Click
        ' The 4-channel group uses the same five interfaces, with 4 in the file name.
        Call ProgramME(FirmwarePath & "Push\PushAlert_S3B_4-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC4x_Serial_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC4x_Serial_Push.Click
        Call ProgramME(FirmwarePath & "Push\PushAlert_Serial_4-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC4x_USB_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC4x_USB_Push.Click
        Call ProgramME(FirmwarePath & "Push\PushAlert_USB_4-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC4x_WiFi_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC4x_WiFi_Push.Click
        Call ProgramME(FirmwarePath & "Push\PushAlert_WIFI_4-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC4x_Ethernet_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC4x_Ethernet_Push.Click
        Call ProgramME(FirmwarePath & "Push\PushAlert_Ethernet_4-Channel.HEX -DPIC18F14K22")
    End Sub

    Private Sub MirCC8x_S3B_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC8x_S3B_Push.Click
        ' The 8-channel group is the last. Its file names end in 8-Channel.HEX.
        Call ProgramME(FirmwarePath & "Push\PushAlert_S3B_8-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC8x_Serial_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC8x_Serial_Push.Click
        Call ProgramME(FirmwarePath & "Push\PushAlert_Serial_8-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC8x_USB_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC8x_USB_Push.Click
        Call ProgramME(FirmwarePath & "Push\PushAlert_USB_8-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC8x_WiFi_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC8x_WiFi_Push.Click
        Call ProgramME(FirmwarePath & "Push\PushAlert_WIFI_8-Channel.HEX -DPIC18F14K22")
    End Sub
    Private Sub MirCC8x_Ethernet_Push_Click_2(sender As System.Object, e As System.EventArgs) Handles MirCC8x_Ethernet_Push.Click
        ' Like every Push handler, this one only calls ProgramME and does not call SelectTest or
        ' change Channels afterwards.
        Call ProgramME(FirmwarePath & "Push\PushAlert_Ethernet_8-Channel.HEX -DPIC18F14K22")
    End Sub
    ''' <summary>
    ''' Programs a fixed image from the ProXR_Enhanced folder. After that it calls SelectTest(4) and
    ''' then sets Channels to index 4, in that order.
    ''' </summary>
    Private Sub ZPOT_Click(sender As Object, e As EventArgs) Handles ZPOT.Click

        ' Unlike R16xPROXR_Click, this image comes from the ProXR_Enhanced subfolder and targets
        ' PIC18F14K22, not PIC16F648A.
        Call ProgramME(FirmwarePath & "ProXR_Enhanced\PR60-21_ZPOT.HEX -DPIC18F14K22")
        Call SelectTest(4)
        ' SelectedIndex is zero-based, so 4 picks the fifth entry. It is set after SelectTest(4)
        ' returns, so this index is what Channels holds when the handler ends, even if SelectTest
        ' changes it.
        Channels.SelectedIndex = 4

    End Sub

    ''' <summary>
    ''' FirmwarePath is followed by the PIC18F14K22 subfolder. Here the same chip name serves as
    ''' both the folder and the -D option.
    ''' </summary>
    Private Sub PICProgram2_Click(sender As System.Object, e As System.EventArgs) Handles PICProgram2.Click

        ' Same pattern as PICProgram_Click, but for the PIC18F14K22 folder and chip. The file name
        ' comes from the selected item with .HEX appended.
        Call ProgramME(FirmwarePath + "PIC18F14K22\" + FirmwareList3.SelectedItem + ".HEX -DPIC18F14K22")
    End Sub
    ''' <summary>
    ''' Shows the chip that PICProgram2_Click targets and enables its button. The label text matches
    ''' the -D option used there.
    ''' </summary>
    Private Sub FirmwareList3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        ' As with PICProgram, the button is only enabled here and is never disabled again.
        PICProgram2.Enabled = True
        ' This is the same CPU label that FirmwareList2_SelectedIndexChanged sets to PIC18F46K22,
        ' so each selection overwrites the chip name shown by the other.
        CPU.Text = "PIC18F14K22"
    End Sub
End Class
