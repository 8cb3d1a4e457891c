' Windows form that drives a 20x4 character LCD on a PCA8574 I2C chip through the NCDLib display
' routines. Every handler branches on I2CBasic: the Enterprise path passes Port.Value, the
' Hardware flag and Address.Value, while the I2CBasic path passes only Address.Value. The code
' that creates the form must assign NCDComponent1, I2CBasic, Version and I2CPorts before it is
' shown, because Load reads them to set up the port range and the hardware mode, turn the
' backlight on and initialize the display. Load also turns high-speed mode on, and FormClosed
' turns it back off. The formloading flag makes the text-sending handlers do nothing until Load
' has finished initializing.
Imports System.Math

Public Class frm20x4CLCD
    ''' <summary>
    ''' Controller passed as the first argument of every display call on both paths; Load uses it at
    ''' once, so it must be set before the form loads.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Stays True until Load has turned on the backlight and initialized the display; only the
    ''' text-sending handlers check it, and the cursor, backlight and mode buttons do not.
    ''' </summary>
    Public formloading As Boolean = True
    ''' <summary>
    ''' Selects the library branch in every handler; when True, Port and Hardware are never passed
    ''' and the port group stays hidden.
    ''' </summary>
    Public I2CBasic As Boolean = False
    ''' <summary>
    ''' Compared against 257 in Load: a value of 258 or more enables hardware mode, while 257 or
    ''' less leaves it off.
    ''' </summary>
    Public Version As Integer
    ''' <summary>
    ''' Passed as the third argument of each Enterprise call; it is read fresh on every call, so a
    ''' change takes effect on the next button press.
    ''' </summary>
    Public Hardware As Boolean = False
    ''' <summary>
    ''' Used only on the Enterprise path as the upper limit of the Port control; for example,
    ''' I2CPorts = 3 means Port cannot go above 3.
    ''' </summary>
    Public I2CPorts As Integer
    Private Sub frm20x4CLCD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' High speed is set on both the library and the controller instance; FormClosed clears
        ' both again.
        NCDLib.HighSpeed = True
        NCDComponent1.HighSpeed = True
        ' The port selector matters only for Enterprise calls, so it is shown and bounded only
        ' when I2CBasic is False.
        If Not I2CBasic Then
            I2CPortGroup.Visible = True
            Port.Maximum = I2CPorts
        End If

        Debug.Print("Version: " + Version.ToString())
        If Not I2CBasic Then
            ' Setting Checked to True raises CheckedChanged, which also sets Hardware, but if the
            ' box was already checked no event fires, so Hardware is also assigned directly here.
            If Version > 257 Then
                HardwareLCD.Enabled = True
                HardwareLCD.Checked = True
                Hardware = True
            End If
        End If
        If Not I2CBasic Then

            ' The backlight is switched on before initialization, and both happen before
            ' formloading is cleared, so the first text send reaches a display that is already set
            ' up.
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.BacklightOn(NCDComponent1, Port.Value, Hardware, Address.Value)
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Initialize20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.BacklightOn(NCDComponent1, Address.Value)
            NCDLib.I2CBasic.Chip.PCA8574_Display.Initialize20x4(NCDComponent1, Address.Value)
        End If
        ' Cleared last, so any text-send click handled while Load is still running is ignored.
        formloading = False
    End Sub

    Private Sub BacklightOn_Click(sender As Object, e As EventArgs) Handles BacklightOn.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.BacklightOn(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA8574_Display.BacklightOn(NCDComponent1, Address.Value)
        End If
    End Sub

    Private Sub BacklightOff_Click(sender As Object, e As EventArgs) Handles BacklightOff.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.BacklightOff(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA8574_Display.BacklightOff(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Moves the cursor to the start of row 1 and then writes the text box contents, passing 20
    ''' (the row width of a 20x4 display) as the last argument. The cursor move must come first, or
    ''' the text lands wherever the cursor was left.
    ''' </summary>
    Private Sub btnSendLine1_Click(sender As Object, e As EventArgs) Handles btnSendLine1.Click
        If formloading Then
            Exit Sub
        End If
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line1_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Text(NCDComponent1, Port.Value, Hardware, Address.Value, TextBoxLine1.Text, 20)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.Line1_20x4(NCDComponent1, Address.Value)
            NCDLib.I2CBasic.Chip.PCA8574_Display.Text(NCDComponent1, Address.Value, TextBoxLine1.Text, 20)
        End If
    End Sub

    ''' <summary>
    ''' Same cursor-then-text sequence as the row 1 sender, aimed at row 2 and its own text box.
    ''' </summary>
    Private Sub btnSendLine2_Click(sender As Object, e As EventArgs) Handles btnSendLine2.Click
        If formloading Then
            Exit Sub
        End If
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line2_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Text(NCDComponent1, Port.Value, Hardware, Address.Value, TextBoxLine2.Text, 20)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.Line2_20x4(NCDComponent1, Address.Value)
            NCDLib.I2CBasic.Chip.PCA8574_Display.Text(NCDComponent1, Address.Value, TextBoxLine2.Text, 20)
        End If
    End Sub

    ''' <summary>
    ''' Same cursor-then-text sequence, aimed at row 3.
    ''' </summary>
    Private Sub btnSendLine3_Click(sender As Object, e As EventArgs) Handles btnSendLine3.Click
        If formloading Then
            Exit Sub
        End If
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line3_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Text(NCDComponent1, Port.Value, Hardware, Address.Value, TextBoxLine3.Text, 20)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.Line3_20x4(NCDComponent1, Address.Value)
            NCDLib.I2CBasic.Chip.PCA8574_Display.Text(NCDComponent1, Address.Value, TextBoxLine3.Text, 20)
        End If
    End Sub

    ''' <summary>
    ''' Same cursor-then-text sequence, aimed at row 4.
    ''' </summary>
    Private Sub btnSendLine4_Click(sender As Object, e As EventArgs) Handles btnSendLine4.Click
        If formloading Then
            Exit Sub
        End If
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line4_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Text(NCDComponent1, Port.Value, Hardware, Address.Value, TextBoxLine4.Text, 20)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.Line4_20x4(NCDComponent1, Address.Value)
            NCDLib.I2CBasic.Chip.PCA8574_Display.Text(NCDComponent1, Address.Value, TextBoxLine4.Text, 20)
        End If
    End Sub

    ''' <summary>
    ''' Only moves the cursor to row 1 without writing any text; it makes the same calls as
    ''' btnCursorLine1 and does not check formloading.
    ''' </summary>
    Private Sub L1_Click(sender As Object, e As EventArgs) Handles L1.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line1_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.Line1_20x4(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Cursor-only move to row 2, with the same calls as btnCursorLine2.
    ''' </summary>
    Private Sub L2_Click(sender As Object, e As EventArgs) Handles L2.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line2_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.Line2_20x4(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Cursor-only move to row 3, with the same calls as btnCursorLine3.
    ''' </summary>
    Private Sub L3_Click(sender As Object, e As EventArgs) Handles L3.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line3_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.Line3_20x4(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Cursor-only move to row 4, with the same calls as btnCursorLine4.
    ''' </summary>
    Private Sub L4_Click(sender As Object, e As EventArgs) Handles L4.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line4_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.Line4_20x4(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Turns the display back on with the cursor hidden; this undoes btnBlankDisplay, which calls
    ''' the display-off, cursor-off routine.
    ''' </summary>
    Private Sub btnUnblankDisplay_Click(sender As Object, e As EventArgs) Handles btnUnblankDisplay.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.DisplayOnCursorOff(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.DisplayOnCursorOff(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Sends the home command with the same arguments as the other Enterprise or I2CBasic calls; no
    ''' text is written.
    ''' </summary>
    Private Sub btnHomeCursor_Click(sender As Object, e As EventArgs) Handles btnHomeCursor.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.HomeCursor(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.HomeCursor(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Runs initialization again without the backlight call that Load makes first, so the backlight
    ''' is left as it was.
    ''' </summary>
    Private Sub btnInitializeLcdDisplay_Click(sender As Object, e As EventArgs) Handles btnInitializeLcdDisplay.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Initialize20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.Initialize20x4(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Makes the same calls as L1_Click, positioning at row 1 without writing text.
    ''' </summary>
    Private Sub btnCursorLine1_Click(sender As Object, e As EventArgs) Handles btnCursorLine1.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line1_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.Line1_20x4(NCDComponent1, Address.Value)
        End If
    End Sub

    Private Sub btnCursorLine2_Click(sender As Object, e As EventArgs) Handles btnCursorLine2.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line2_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.Line2_20x4(NCDComponent1, Address.Value)
        End If
    End Sub

    Private Sub btnCursorLine3_Click(sender As Object, e As EventArgs) Handles btnCursorLine3.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line3_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.Line3_20x4(NCDComponent1, Address.Value)
        End If
    End Sub

    Private Sub btnCursorLine4_Click(sender As Object, e As EventArgs) Handles btnCursorLine4.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line4_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.Line4_20x4(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Clears the display contents; the text boxes are left unchanged and can be resent.
    ''' </summary>
    Private Sub btnClearScreen_Click(sender As Object, e As EventArgs) Handles btnClearScreen.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.ClearDisplay(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.ClearDisplay(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Moves the cursor left, which changes where the next text will be written.
    ''' </summary>
    Private Sub btnMoveCursorToLeft_Click(sender As Object, e As EventArgs) Handles btnMoveCursorToLeft.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.CursorLeft(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.CursorLeft(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Moves the cursor right; it is the counterpart of the left-move handler.
    ''' </summary>
    Private Sub btnMoveCursorToRight_Click(sender As Object, e As EventArgs) Handles btnMoveCursorToRight.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.CursorRight(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.CursorRight(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Calls the display-shift routine rather than a cursor move, so the visible content moves
    ''' instead of the write position.
    ''' </summary>
    Private Sub btnScrollDisplayLeft_Click(sender As Object, e As EventArgs) Handles btnScrollDisplayLeft.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.DisplayShiftLeft(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.DisplayShiftLeft(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Right-shift counterpart of the scroll-left handler, with the same arguments.
    ''' </summary>
    Private Sub btnScrollDisplayRight_Click(sender As Object, e As EventArgs) Handles btnScrollDisplayRight.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.DisplayShiftRight(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.DisplayShiftRight(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Turns the display on with a block cursor; the underline handler and the display-on,
    ''' cursor-off handler are the other display-on choices.
    ''' </summary>
    Private Sub btnSetCursorToBlinkingBlock_Click(sender As Object, e As EventArgs) Handles btnSetCursorToBlinkingBlock.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.DisplayOnCursorBlock(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.DisplayOnCursorBlock(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Turns the display on with an underline cursor in place of the block cursor.
    ''' </summary>
    Private Sub btnSetCursorToUnderscore_Click(sender As Object, e As EventArgs) Handles btnSetCursorToUnderscore.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.DisplayOnCursorUnderline(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.DisplayOnCursorUnderline(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Blanks the display and hides the cursor; btnUnblankDisplay restores it.
    ''' </summary>
    Private Sub btnBlankDisplay_Click(sender As Object, e As EventArgs) Handles btnBlankDisplay.Click
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.DisplayOffCursorOff(NCDComponent1, Port.Value, Hardware, Address.Value)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.DisplayOffCursorOff(NCDComponent1, Address.Value)
        End If
    End Sub

    ''' <summary>
    ''' Undoes the high-speed settings made in Load, on the library and on the controller alike.
    ''' </summary>
    Private Sub frm20x4CLCD_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        NCDLib.HighSpeed = False
        NCDComponent1.HighSpeed = False
    End Sub

    ''' <summary>
    ''' Full refresh: backlight on, initialize, then for each row from 1 to 4 position the cursor
    ''' and write that row's text box with a width of 20. Initialization comes before the writes so
    ''' that the rows go to a display that has just been set up, and the call order is the same on
    ''' both paths. Like the per-row senders, it does nothing while formloading is True.
    ''' </summary>
    Private Sub SendText_Click(sender As Object, e As EventArgs) Handles SendText.Click
        If formloading Then
            Exit Sub
        End If
        If Not I2CBasic Then

            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.BacklightOn(NCDComponent1, Port.Value, Hardware, Address.Value)
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Initialize20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line1_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Text(NCDComponent1, Port.Value, Hardware, Address.Value, TextBoxLine1.Text, 20)
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line2_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Text(NCDComponent1, Port.Value, Hardware, Address.Value, TextBoxLine2.Text, 20)
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line3_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Text(NCDComponent1, Port.Value, Hardware, Address.Value, TextBoxLine3.Text, 20)
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Line4_20x4(NCDComponent1, Port.Value, Hardware, Address.Value)
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA8574_Display.Text(NCDComponent1, Port.Value, Hardware, Address.Value, TextBoxLine4.Text, 20)
        Else

            NCDLib.I2CBasic.Chip.PCA8574_Display.BacklightOn(NCDComponent1, Address.Value)
            NCDLib.I2CBasic.Chip.PCA8574_Display.Initialize20x4(NCDComponent1, Address.Value)
            NCDLib.I2CBasic.Chip.PCA8574_Display.Line1_20x4(NCDComponent1, Address.Value)
            NCDLib.I2CBasic.Chip.PCA8574_Display.Text(NCDComponent1, Address.Value, TextBoxLine1.Text, 20)
            NCDLib.I2CBasic.Chip.PCA8574_Display.Line2_20x4(NCDComponent1, Address.Value)
            NCDLib.I2CBasic.Chip.PCA8574_Display.Text(NCDComponent1, Address.Value, TextBoxLine2.Text, 20)
            NCDLib.I2CBasic.Chip.PCA8574_Display.Line3_20x4(NCDComponent1, Address.Value)
            NCDLib.I2CBasic.Chip.PCA8574_Display.Text(NCDComponent1, Address.Value, TextBoxLine3.Text, 20)
            NCDLib.I2CBasic.Chip.PCA8574_Display.Line4_20x4(NCDComponent1, Address.Value)
            NCDLib.I2CBasic.Chip.PCA8574_Display.Text(NCDComponent1, Address.Value, TextBoxLine4.Text, 20)
        End If
    End Sub

    ''' <summary>
    ''' Keeps Hardware in step with the checkbox; Load can change it by checking the box when
    ''' Version is above 257, and users can change it afterward.
    ''' </summary>
    Private Sub HardwareLCD_CheckedChanged(sender As Object, e As EventArgs) Handles HardwareLCD.CheckedChanged
        Hardware = HardwareLCD.Checked
    End Sub
End Class
