' A dialog for choosing the driver of a relay bank and marking each of eight GPIO lines as input
' or output, with the choices packed into one byte. The caller sets typeSelected, StartAddress and
' GPIO before showing it. Load fills the driver list, applies the driver's fixed outputs, then
' marks a line Input for each bit set in GPIO. Every driver change or button click recomputes the
' mask through BinaryCalculator from the button captions, which are the only per-line state. OK
' copies the mask and driver caption back into the public fields for the caller.
Imports NCDLib.Math

Public Class frmRelayMapSetting

    ''' <summary>
    ''' Driver caption passed in by the caller to preselect a driver, and written back by OK;
    ''' Check_GPIO compares it character for character with the list strings.
    ''' </summary>
    Public typeSelected As String
    ''' <summary>
    ''' Read only at load; the exact text "0x41" limits the list to "None" and the PCA9536 entry,
    ''' and any other value, including Nothing, gives the MCP23008/MCP23017 entries.
    ''' </summary>
    Public StartAddress As String
    ''' <summary>
    ''' Bit mask in which bit n set means line GPIOn is Input; read at load, and rewritten both on a
    ''' driver change and on OK.
    ''' </summary>
    Public GPIO As Integer

    Private Sub frmRelayMapSetting_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        BankDriver.Items.Add("None")


        If StartAddress = "0x41" Then
            BankDriver.Items.Add("PCA9536 4-Channel Driver")
        Else
            BankDriver.Items.Add("MCP23008 1-Channel Driver + 7 GPIO")
            BankDriver.Items.Add("MCP23008 2-Channel Driver + 6 GPIO")
            BankDriver.Items.Add("MCP23008 4-Channel Driver + 4 GPIO")
            BankDriver.Items.Add("MCP23008 8-Channel Driver")
            BankDriver.Items.Add("MCP23008 8-Channel GPIO")
            BankDriver.Items.Add("MCP23017 16-Channel 8-Input + 8 GPIO")
            BankDriver.Items.Add("MCP23017 8-Channel Driver + 8 GPIO")
            BankDriver.Items.Add("MCP23017 12-Channel Driver + 4 GPIO")
            BankDriver.Items.Add("MCP23017 16-Channel Driver")
        End If

        ' Check_GPIO works from BankDriver.Text, so the driver has to be applied before it runs.
        BankDriver.SelectedText = typeSelected
        ' False leaves the free lines at "Output", so the bits of GPIO tested next alone decide
        ' which of them become Input.
        Check_GPIO(False)

        'TEST GPIO's
        If (GPIO And 1) = 1 Then

            ' Each test checks one bit; for example GPIO = 5 (binary 101) turns GPIO0 and GPIO2 to
            ' Input and leaves the other six as Check_GPIO set them.
            GPIO0.Text = "Input"

        End If
        '
        If (GPIO And 2) = 2 Then

            GPIO1.Text = "Input"

        End If
        '
        If (GPIO And 4) = 4 Then

            GPIO2.Text = "Input"

        End If
        '
        If (GPIO And 8) = 8 Then

            GPIO3.Text = "Input"

        End If
        '
        If (GPIO And 16) = 16 Then

            GPIO4.Text = "Input"

        End If
        '
        If (GPIO And 32) = 32 Then

            GPIO5.Text = "Input"

        End If
        '
        If (GPIO And 64) = 64 Then

            GPIO6.Text = "Input"

        End If
        '
        If (GPIO And 128) = 128 Then

            GPIO7.Text = "Input"

        End If
        ' Shows the mask in decimal followed by the string from DecToBinaryStringStandard; both
        ' calls read the same captions, so they agree.
        GPIOValue.Text = BinaryCalculator.ToString + "   " + DecToBinaryStringStandard(BinaryCalculator)

    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click

        ' Only this handler and SelectedIndexChanged write GPIO, so Cancel does not undo a mask
        ' already stored by a driver change.
        GPIO = BinaryCalculator()
        Debug.Print("OK      GPIO: " + GPIO.ToString)

        ' The displayed caption is stored rather than an index, so the caller must use the same
        ' strings as the list.
        typeSelected = BankDriver.Text

    End Sub
    Private Sub BankDriver_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BankDriver.SelectedIndexChanged
        ' True makes every line the driver leaves free default to Input; for the 4-channel
        ' MCP23008 entry the mask becomes 16+32+64+128 = 240.
        Check_GPIO(True)

        GPIO = BinaryCalculator()
        GPIOValue.Text = BinaryCalculator.ToString + "   " + DecToBinaryStringStandard(BinaryCalculator)


    End Sub
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Close()

    End Sub
    ''' <summary>
    ''' Puts every line back to an enabled Output through ResetGPIO, then matches BankDriver.Text
    ''' against each caption in turn. A match shows the panel, and lines used as relay channels are
    ''' forced to Output and disabled. "None", the PCA9536 entry and the two full-driver entries
    ''' ("MCP23008 8-Channel Driver", "MCP23017 16-Channel Driver") match no branch, so the panel
    ''' stays hidden and the mask is 0. With Extended set, the remaining lines become Input.
    ''' </summary>
    Sub Check_GPIO(ByVal Extended As Boolean)
        ResetGPIO()

        If BankDriver.Text = "MCP23008 1-Channel Driver + 7 GPIO" Then
            GPIOConfiguration.Visible = True
            GPIO0.Text = "Output"
            GPIO0.Enabled = False
            If Extended Then
                GPIO1.Text = "Input"
                GPIO2.Text = "Input"
                GPIO3.Text = "Input"
                GPIO4.Text = "Input"
                GPIO5.Text = "Input"
                GPIO6.Text = "Input"
                GPIO7.Text = "Input"
            End If
        End If


        ' Same pattern as the 1-channel case, but two lines are locked: GPIO0 and GPIO1 stay
        ' Output, and the Extended mask is 4+8+16+32+64+128 = 252.
        If BankDriver.Text = "MCP23008 2-Channel Driver + 6 GPIO" Then
            GPIOConfiguration.Visible = True
            GPIO0.Text = "Output"
            GPIO0.Enabled = False
            GPIO1.Text = "Output"
            GPIO1.Enabled = False
            If Extended Then

                GPIO2.Text = "Input"
                GPIO3.Text = "Input"
                GPIO4.Text = "Input"
                GPIO5.Text = "Input"
                GPIO6.Text = "Input"
                GPIO7.Text = "Input"
            End If
        End If

        If BankDriver.Text = "MCP23008 4-Channel Driver + 4 GPIO" Then
            GPIOConfiguration.Visible = True
            GPIO0.Text = "Output"
            GPIO0.Enabled = False
            GPIO1.Text = "Output"
            GPIO1.Enabled = False
            GPIO2.Text = "Output"
            GPIO2.Enabled = False
            GPIO3.Text = "Output"
            GPIO3.Enabled = False
            If Extended Then

                GPIO4.Text = "Input"
                GPIO5.Text = "Input"
                GPIO6.Text = "Input"
                GPIO7.Text = "Input"
            End If
        End If

        ' With no relay channel on this bank, all eight lines stay enabled, and Extended gives a
        ' full mask of 255.
        If BankDriver.Text = "MCP23008 8-Channel GPIO" Then
            GPIOConfiguration.Visible = True
            If Extended Then
                GPIO0.Text = "Input"
                GPIO1.Text = "Input"
                GPIO2.Text = "Input"
                GPIO3.Text = "Input"
                GPIO4.Text = "Input"
                GPIO5.Text = "Input"
                GPIO6.Text = "Input"
                GPIO7.Text = "Input"
            End If
        End If

        ' Both MCP23017 entries below with eight free lines are handled exactly like the 8-channel
        ' GPIO entry.
        If BankDriver.Text = "MCP23017 16-Channel 8-Input + 8 GPIO" Then
            GPIOConfiguration.Visible = True
            If Extended Then
                GPIO0.Text = "Input"
                GPIO1.Text = "Input"
                GPIO2.Text = "Input"
                GPIO3.Text = "Input"
                GPIO4.Text = "Input"
                GPIO5.Text = "Input"
                GPIO6.Text = "Input"
                GPIO7.Text = "Input"
            End If
        End If

        If BankDriver.Text = "MCP23017 8-Channel Driver + 8 GPIO" Then
            GPIOConfiguration.Visible = True
            If Extended Then
                GPIO0.Text = "Input"
                GPIO1.Text = "Input"
                GPIO2.Text = "Input"
                GPIO3.Text = "Input"
                GPIO4.Text = "Input"
                GPIO5.Text = "Input"
                GPIO6.Text = "Input"
                GPIO7.Text = "Input"
            End If
        End If


        ' Locks the same four lines as the 4-channel MCP23008 entry, so the Extended mask is again
        ' 240.
        If BankDriver.Text = "MCP23017 12-Channel Driver + 4 GPIO" Then
            GPIOConfiguration.Visible = True
            GPIO0.Text = "Output"
            GPIO0.Enabled = False
            GPIO1.Text = "Output"
            GPIO1.Enabled = False
            GPIO2.Text = "Output"
            GPIO2.Enabled = False
            GPIO3.Text = "Output"
            GPIO3.Enabled = False
            If Extended Then
                GPIO4.Text = "Input"
                GPIO5.Text = "Input"
                GPIO6.Text = "Input"
                GPIO7.Text = "Input"
            End If
        End If


    End Sub
    ''' <summary>
    ''' Adds 2^n for every button whose caption is exactly "Input"; the weights add up to at most
    ''' 255, so the Byte cannot overflow. Disabled buttons still count by caption, so GPIO4 to GPIO7
    ''' as Input give 240.
    ''' </summary>
    Function BinaryCalculator() As Byte

        Dim Result As Byte

        If GPIO0.Text = "Input" Then
            Result += 1
        End If
        '
        If GPIO1.Text = "Input" Then
            Result += 2
        End If
        '
        If GPIO2.Text = "Input" Then
            Result += 4
        End If
        '
        If GPIO3.Text = "Input" Then
            Result += 8
        End If
        '
        If GPIO4.Text = "Input" Then
            Result += 16
        End If
        '
        If GPIO5.Text = "Input" Then
            Result += 32
        End If
        '
        If GPIO6.Text = "Input" Then
            Result += 64
        End If
        '
        If GPIO7.Text = "Input" Then
            Result += 128
        End If

        Return Result

    End Function
    Sub ResetGPIO()

        Debug.Print("Resetting GPIO....")
        ' Hidden here and shown again by Check_GPIO only for a driver it matches.
        GPIOConfiguration.Visible = False

        ' Each line and its tag are re-enabled and made visible, so a lock from the previous
        ' driver does not carry over to the next one.
        GPIO0.Enabled = True
        GPIO0.Visible = True
        GPIO0Tag.Visible = True

        'Relay#1
        GPIO0.Text = "Output"

        GPIO1.Enabled = True
        GPIO1.Visible = True
        GPIO1Tag.Visible = True
        GPIO1.Text = "Output"

        GPIO2.Enabled = True
        GPIO2.Visible = True
        GPIO2Tag.Visible = True
        GPIO2.Text = "Output"

        GPIO3.Enabled = True
        GPIO3.Visible = True
        GPIO3Tag.Visible = True
        GPIO3.Text = "Output"

        GPIO4.Enabled = True
        GPIO4.Visible = True
        GPIO4Tag.Visible = True
        GPIO4.Text = "Output"

        GPIO5.Enabled = True
        GPIO5.Visible = True
        GPIO5Tag.Visible = True
        GPIO5.Text = "Output"

        GPIO6.Enabled = True
        GPIO6.Visible = True
        GPIO6Tag.Visible = True
        GPIO6.Text = "Output"

        GPIO7.Enabled = True
        GPIO7.Visible = True
        GPIO7Tag.Visible = True
        GPIO7.Text = "Output"

    End Sub
    ''' <summary>
    ''' Each GPIO click handler flips its caption, with any text other than "Input" becoming
    ''' "Input", and refreshes the display. It does not store GPIO; OK recomputes the mask from the
    ''' captions. Disabled buttons raise no Click, so lines locked as relay outputs cannot be
    ''' toggled.
    ''' </summary>
    Private Sub GPIO0_Click(sender As System.Object, e As System.EventArgs) Handles GPIO0.Click
        If GPIO0.Text = "Input" Then
            GPIO0.Text = "Output"
        Else
            GPIO0.Text = "Input"
        End If
        GPIOValue.Text = BinaryCalculator.ToString + "   " + DecToBinaryStringStandard(BinaryCalculator)

    End Sub

    Private Sub GPIO1_Click(sender As System.Object, e As System.EventArgs) Handles GPIO1.Click
        If GPIO1.Text = "Input" Then
            GPIO1.Text = "Output"
        Else
            GPIO1.Text = "Input"
        End If
        GPIOValue.Text = BinaryCalculator.ToString + "   " + DecToBinaryStringStandard(BinaryCalculator)

    End Sub

    Private Sub GPIO2_Click(sender As System.Object, e As System.EventArgs) Handles GPIO2.Click

        If GPIO2.Text = "Input" Then
            GPIO2.Text = "Output"
        Else
            GPIO2.Text = "Input"
        End If
        GPIOValue.Text = BinaryCalculator.ToString + "   " + DecToBinaryStringStandard(BinaryCalculator)

    End Sub

    Private Sub GPIO3_Click(sender As System.Object, e As System.EventArgs) Handles GPIO3.Click
        If GPIO3.Text = "Input" Then
            GPIO3.Text = "Output"
        Else
            GPIO3.Text = "Input"
        End If
        GPIOValue.Text = BinaryCalculator.ToString + "   " + DecToBinaryStringStandard(BinaryCalculator)

    End Sub

    Private Sub GPIO4_Click(sender As System.Object, e As System.EventArgs) Handles GPIO4.Click

        If GPIO4.Text = "Input" Then
            GPIO4.Text = "Output"
        Else
            GPIO4.Text = "Input"
        End If
        GPIOValue.Text = BinaryCalculator.ToString + "   " + DecToBinaryStringStandard(BinaryCalculator)

    End Sub

    Private Sub GPIO5_Click(sender As System.Object, e As System.EventArgs) Handles GPIO5.Click

        If GPIO5.Text = "Input" Then
            GPIO5.Text = "Output"
        Else
            GPIO5.Text = "Input"
        End If
        GPIOValue.Text = BinaryCalculator.ToString + "   " + DecToBinaryStringStandard(BinaryCalculator)

    End Sub

    Private Sub GPIO6_Click(sender As System.Object, e As System.EventArgs) Handles GPIO6.Click


        If GPIO6.Text = "Input" Then
            GPIO6.Text = "Output"
        Else
            GPIO6.Text = "Input"
        End If
        GPIOValue.Text = BinaryCalculator.ToString + "   " + DecToBinaryStringStandard(BinaryCalculator)

    End Sub

    Private Sub GPIO7_Click(sender As System.Object, e As System.EventArgs) Handles GPIO7.Click
        If GPIO7.Text = "Input" Then
            GPIO7.Text = "Output"
        Else
            GPIO7.Text = "Input"
        End If
        GPIOValue.Text = BinaryCalculator.ToString + "   " + DecToBinaryStringStandard(BinaryCalculator)

    End Sub


    ''' <summary>
    ''' Shows fixed guidance text only and changes nothing on the form.
    ''' </summary>
    Private Sub Help_Click(sender As System.Object, e As System.EventArgs) Handles Help.Click
        MsgBox("Some Relay Controllers Include Programmable GPIO Along with Relay Control using the Same Driver Chip.  If you are unsure what to do, set the GPIO Buttons to Input, this Allows you to Access the GPIO if Needed without Affecting Relay Control.")
    End Sub
End Class
