''' <summary>
''' Lets the user pick the driver chip for one relay bank and mark each of its eight GPIO pins as
''' Input or Output, keeping the choice as a bit mask. The caller fills the three public fields
''' before showing the form, and reads them back after OK. On load, the driver list is built from
''' StartAddress, and the saved mask is painted onto the buttons. Choosing another driver runs
''' Check_GPIO, which calls ResetGPIO first and then locks the pins that driver uses for relays.
''' Every change recomputes the mask through BinaryCalculator, so the buttons' Text is the only
''' source of pin state.
''' </summary>
Public Class frmRelayMapSetting

    ''' <summary>
    ''' Driver name, passed in by the caller and read back after OK; it is matched against the exact
    ''' list strings that Check_GPIO tests.
    ''' </summary>
    Public typeSelected As String
    ''' <summary>
    ''' Bank address as text; only the exact string "0x41" switches the list to the PCA9536 option.
    ''' </summary>
    Public StartAddress As String

    ''' <summary>
    ''' Pin mask where bit n set means pin n is Input; only bits 0 to 7 are read or produced.
    ''' </summary>
    Public GPIO As Integer

    Private Sub frmRelayMapSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        BankDriver.Items.Add("None")

        ' Any other value, including an unset one, offers the MCP23008/MCP23017 drivers instead.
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


        BankDriver.SelectedText = typeSelected
        ' False keeps the saved choices: pins are reset to Output and relay pins locked, but free
        ' pins are not forced to Input before the saved mask is applied below.
        Check_GPIO(False)

        ' Each bit sets its pin to Input, so GPIO = 240 (16+32+64+128) marks pins 4 to 7 as Input
        ' and leaves 0 to 3 as Output.
        If (GPIO And 1) = 1 Then GPIO0.Text = "Input"
        If (GPIO And 2) = 2 Then GPIO1.Text = "Input"
        If (GPIO And 4) = 4 Then GPIO2.Text = "Input"
        If (GPIO And 8) = 8 Then GPIO3.Text = "Input"
        If (GPIO And 16) = 16 Then GPIO4.Text = "Input"
        If (GPIO And 32) = 32 Then GPIO5.Text = "Input"
        If (GPIO And 64) = 64 Then GPIO6.Text = "Input"
        If (GPIO And 128) = 128 Then GPIO7.Text = "Input"

        ' Shows the decimal mask, three spaces, then its binary text, recomputed from the buttons
        ' rather than taken from GPIO.
        GPIOValue.Text = BinaryCalculator().ToString() + "   " + NCDLib.Math.DecToBinaryStringStandard(BinaryCalculator())

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        ' The mask is rebuilt from the button captions, so it matches what the user sees, not what
        ' was passed in.
        GPIO = BinaryCalculator()
        Debug.Print("OK      GPIO: " + GPIO.ToString)
        typeSelected = BankDriver.Text


    End Sub

    Private Sub BankDriver_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BankDriver.SelectedIndexChanged

        ' True means a new driver choice defaults every pin it does not lock to Input.
        Check_GPIO(True)
        ' GPIO changes here already, before OK, so a driver change is in the field even if the
        ' form is then closed with Cancel.
        GPIO = BinaryCalculator()
        GPIOValue.Text = BinaryCalculator().ToString() + "   " + NCDLib.Math.DecToBinaryStringStandard(BinaryCalculator())


    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        Close()

    End Sub

    ''' <summary>
    ''' ResetGPIO runs first, so no setting from an earlier driver carries over. Each matching block
    ''' shows the panel and disables the relay pins as fixed Outputs. Drivers with no block here
    ''' ("None", the PCA9536 and the all-driver entries) leave the panel hidden and every pin
    ''' Output, which gives mask 0.
    ''' </summary>
    Sub Check_GPIO(Extended As Boolean)


        ResetGPIO()

        ' Relay pins are the low bits: here pin 0. With Extended, the other seven become Input,
        ' giving mask 254.
        If BankDriver.Text = "MCP23008 1-Channel Driver + 7 GPIO" Then

            GPIOConfiguration.Visible = True
            GPIO0.Text = "Output"
            GPIO0.Enabled = False


            If Extended = True Then

                GPIO1.Text = "Input"
                GPIO2.Text = "Input"
                GPIO3.Text = "Input"
                GPIO4.Text = "Input"
                GPIO5.Text = "Input"
                GPIO6.Text = "Input"
                GPIO7.Text = "Input"

            End If

        End If

        If BankDriver.Text = "MCP23008 2-Channel Driver + 6 GPIO" Then

            GPIOConfiguration.Visible = True

            GPIO0.Text = "Output"
            GPIO0.Enabled = False
            GPIO1.Text = "Output"
            GPIO1.Enabled = False

            If Extended = True Then

                GPIO2.Text = "Input"
                GPIO3.Text = "Input"
                GPIO4.Text = "Input"
                GPIO5.Text = "Input"
                GPIO6.Text = "Input"
                GPIO7.Text = "Input"

            End If


        End If

        ' With Extended this gives pins 0 to 3 as locked Outputs and 4 to 7 as Input, so the mask
        ' is 16+32+64+128 = 240.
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

            If Extended = True Then
                GPIO4.Text = "Input"
                GPIO5.Text = "Input"
                GPIO6.Text = "Input"
                GPIO7.Text = "Input"

            End If

        End If

        ' No pin is locked here, so all eight stay clickable; with Extended the mask becomes 255.
        If BankDriver.Text = "MCP23008 8-Channel GPIO" Then

            GPIOConfiguration.Visible = True

            If Extended = True Then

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


        ' Like the 8-channel GPIO entry, all eight pins stay free, and Extended makes the mask
        ' 255.
        If BankDriver.Text = "MCP23017 16-Channel 8-Input + 8 GPIO" Then

            GPIOConfiguration.Visible = True

            If Extended = True Then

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

            If Extended = True Then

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

        ' Same layout as the MCP23008 four-driver case: pins 0 to 3 locked, and mask 240 with
        ' Extended.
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

            If Extended = True Then

                GPIO4.Text = "Input"
                GPIO5.Text = "Input"
                GPIO6.Text = "Input"
                GPIO7.Text = "Input"

            End If

        End If


    End Sub

    ''' <summary>
    ''' Adds the weight 2^n for each pin whose caption is "Input". The largest sum is 255, so a Byte
    ''' cannot overflow; any caption other than "Input" counts as 0.
    ''' </summary>
    Function BinaryCalculator() As Byte

        Dim tmpint As Byte

        If GPIO0.Text = "Input" Then tmpint += 1
        If GPIO1.Text = "Input" Then tmpint += 2
        If GPIO2.Text = "Input" Then tmpint += 4
        If GPIO3.Text = "Input" Then tmpint += 8
        If GPIO4.Text = "Input" Then tmpint += 16
        If GPIO5.Text = "Input" Then tmpint += 32
        If GPIO6.Text = "Input" Then tmpint += 64
        If GPIO7.Text = "Input" Then tmpint += 128
        Return tmpint

    End Function


    ''' <summary>
    ''' Restores all eight buttons and their labels to visible, enabled Output and hides the panel,
    ''' so Check_GPIO starts from mask 0.
    ''' </summary>
    Sub ResetGPIO()

        Debug.Print("Resetting GPIO....")

        GPIOConfiguration.Visible = False

        GPIO0.Enabled = True
        GPIO0.Visible = True
        GPIO0Tag.Visible = True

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
    ''' Toggles pin 0 and refreshes the shown mask. A pin locked by Check_GPIO is disabled, so its
    ''' Output caption cannot be changed here.
    ''' </summary>
    Private Sub GPIO0_Click(sender As Object, e As EventArgs) Handles GPIO0.Click

        If GPIO0.Text = "Input" Then
            GPIO0.Text = "Output"
        Else
            GPIO0.Text = "Input"

        End If

        GPIOValue.Text = BinaryCalculator().ToString() + "   " + NCDLib.Math.DecToBinaryStringStandard(BinaryCalculator())

    End Sub

    ''' <summary>
    ''' Same toggle as pin 0, for bit weight 2.
    ''' </summary>
    Private Sub GPIO1_Click(sender As Object, e As EventArgs) Handles GPIO1.Click

        If GPIO1.Text = "Input" Then
            GPIO1.Text = "Output"
        Else
            GPIO1.Text = "Input"

        End If

        GPIOValue.Text = BinaryCalculator().ToString() + "   " + NCDLib.Math.DecToBinaryStringStandard(BinaryCalculator())

    End Sub

    ''' <summary>
    ''' Same toggle, bit weight 4.
    ''' </summary>
    Private Sub GPIO2_Click(sender As Object, e As EventArgs) Handles GPIO2.Click

        If GPIO2.Text = "Input" Then
            GPIO2.Text = "Output"
        Else
            GPIO2.Text = "Input"

        End If

        GPIOValue.Text = BinaryCalculator().ToString() + "   " + NCDLib.Math.DecToBinaryStringStandard(BinaryCalculator())


    End Sub

    ''' <summary>
    ''' Same toggle, bit weight 8.
    ''' </summary>
    Private Sub GPIO3_Click(sender As Object, e As EventArgs) Handles GPIO3.Click

        If GPIO3.Text = "Input" Then
            GPIO3.Text = "Output"
        Else
            GPIO3.Text = "Input"

        End If

        GPIOValue.Text = BinaryCalculator().ToString() + "   " + NCDLib.Math.DecToBinaryStringStandard(BinaryCalculator())


    End Sub

    ''' <summary>
    ''' Same toggle, bit weight 16.
    ''' </summary>
    Private Sub GPIO4_Click(sender As Object, e As EventArgs) Handles GPIO4.Click

        If GPIO4.Text = "Input" Then
            GPIO4.Text = "Output"
        Else
            GPIO4.Text = "Input"

        End If

        GPIOValue.Text = BinaryCalculator().ToString() + "   " + NCDLib.Math.DecToBinaryStringStandard(BinaryCalculator())


    End Sub

    ''' <summary>
    ''' Same toggle, bit weight 32.
    ''' </summary>
    Private Sub GPIO5_Click(sender As Object, e As EventArgs) Handles GPIO5.Click

        If GPIO5.Text = "Input" Then
            GPIO5.Text = "Output"
        Else
            GPIO5.Text = "Input"

        End If

        GPIOValue.Text = BinaryCalculator().ToString() + "   " + NCDLib.Math.DecToBinaryStringStandard(BinaryCalculator())


    End Sub

    ''' <summary>
    ''' Same toggle, bit weight 64.
    ''' </summary>
    Private Sub GPIO6_Click(sender As Object, e As EventArgs) Handles GPIO6.Click

        If GPIO6.Text = "Input" Then
            GPIO6.Text = "Output"
        Else
            GPIO6.Text = "Input"

        End If

        GPIOValue.Text = BinaryCalculator().ToString() + "   " + NCDLib.Math.DecToBinaryStringStandard(BinaryCalculator())


    End Sub

    ''' <summary>
    ''' Same toggle, bit weight 128, the highest bit of the mask.
    ''' </summary>
    Private Sub GPIO7_Click(sender As Object, e As EventArgs) Handles GPIO7.Click

        If GPIO7.Text = "Input" Then
            GPIO7.Text = "Output"
        Else
            GPIO7.Text = "Input"

        End If

        GPIOValue.Text = BinaryCalculator().ToString() + "   " + NCDLib.Math.DecToBinaryStringStandard(BinaryCalculator())


    End Sub

    ''' <summary>
    ''' Shows fixed guidance text only; no state on the form changes.
    ''' </summary>
    Private Sub Help_Click(sender As Object, e As EventArgs) Handles Help.Click

        MsgBox("Some Relay Controllers Include Programmable GPIO Along with Relay Control using the Same Driver Chip.  If you are unsure what to do, set the GPIO Buttons to Input, this Allows you to Access the GPIO if Needed without Affecting Relay Control.")

    End Sub
End Class
