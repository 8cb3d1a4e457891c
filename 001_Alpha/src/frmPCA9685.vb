''' <summary>
''' Drives a chip addressed by Address1 from a form. Setup sends the address and Frequency value,
''' and sixteen scroll bars each send one channel's level. Each call goes to one of two library
''' routes, chosen by I2CBasic. The Enterprise route also passes the Port value, while the I2CBasic
''' route passes no port. After every library call, GetTXRXData copies the last transmitted and
''' received strings into text boxes, so the user sees the exchange that call just made. I2CBasic,
''' I2CPorts and NCDComponent1 are public so the form that opens this one can set them, and the Load
''' handler and every call read them.
''' </summary>
Public Class frmPCA9685
    ''' <summary>
    ''' The controller handed to every library call. It is never assigned here, so the opening code
    ''' must set it before the user clicks Setup or moves a slider.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController

    ''' <summary>
    ''' Chooses the library route in every handler. It is read once at Load to decide on the port
    ''' controls, so it should be set before the form is shown.
    ''' </summary>
    Public I2CBasic As Boolean
    ''' <summary>
    ''' Becomes the upper limit of the Port selector at Load, and only on the Enterprise route.
    ''' </summary>
    Public I2CPorts As Integer
    Public formloading As Boolean = True

    ''' <summary>
    ''' Reads the library's record of its most recent transmit and receive, so it is only meaningful
    ''' right after a library call. Each handler calls it last for that reason.
    ''' </summary>
    Sub GetTXRXData()
        txtTransmitString.Text = NCDLib.GetLastTransmitString()
        txtRecString.Text = NCDLib.GetLastReceivingString()
    End Sub

    ''' <summary>
    ''' Sends the chip setup with the current address and frequency. On the Enterprise route the
    ''' selected port is added as a second leading argument.
    ''' </summary>
    Private Sub Setup_PCA9685_Click(sender As System.Object, e As System.EventArgs) Handles Setup_PCA9685.Click
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.Setup(NCDComponent1, Port.Value, Address1.Value, Frequency.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.Setup(NCDComponent1, Address1.Value, Frequency.Value)
        End If
        GetTXRXData()

    End Sub

    ''' <summary>
    ''' Channel scroll handlers share one pattern, with the channel number hard-coded as 1 through
    ''' 16. Scroll fires before the bar's Value changes, so e.NewValue is copied into Value first,
    ''' and the label and library call then use the new position rather than the old one.
    ''' </summary>
    Private Sub Channel1_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel1.Scroll
        Channel1.Value = e.NewValue
        ' The integer Value is converted implicitly to the label's text. For example, a position
        ' of 2048 shows as "2048".
        C1.Text = Channel1.Value
        If Not I2CBasic Then
            ' The channel argument is the 1-based literal, not a 0-based index. If the slider is
            ' dragged to 300, this sends channel 1 with level 300.
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 1, Channel1.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 1, Channel1.Value)
        End If
        GetTXRXData()
    End Sub

    ''' <summary>
    ''' The Channel2 through Channel16 handlers differ only in the channel literal and in which bar
    ''' and label they touch. A change to one handler's logic must be repeated in all sixteen.
    ''' </summary>
    Private Sub Channel2_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel2.Scroll
        Channel2.Value = e.NewValue
        C2.Text = Channel2.Value
        If Not I2CBasic Then
            ' Address1 and Port are read fresh on each scroll, so changing them after Setup
            ' redirects later channel writes without a new setup.
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 2, Channel2.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 2, Channel2.Value)
        End If
        GetTXRXData()

    End Sub

    Private Sub Channel3_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel3.Scroll
        Channel3.Value = e.NewValue
        C3.Text = Channel3.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 3, Channel3.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 3, Channel3.Value)
        End If
        GetTXRXData()

    End Sub

    Private Sub Channel4_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel4.Scroll
        Channel4.Value = e.NewValue
        C4.Text = Channel4.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 4, Channel4.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 4, Channel4.Value)
        End If
        GetTXRXData()

    End Sub

    Private Sub Channel5_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel5.Scroll
        Channel5.Value = e.NewValue
        C5.Text = Channel5.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 5, Channel5.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 5, Channel5.Value)
        End If
        GetTXRXData()

    End Sub

    Private Sub Channel6_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel6.Scroll
        Channel6.Value = e.NewValue
        C6.Text = Channel6.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 6, Channel6.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 6, Channel6.Value)
        End If
        GetTXRXData()

    End Sub

    Private Sub Channel7_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel7.Scroll
        Channel7.Value = e.NewValue
        C7.Text = Channel7.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 7, Channel7.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 7, Channel7.Value)
        End If
        GetTXRXData()

    End Sub

    ''' <summary>
    ''' Handles channel 8, the middle of the sixteen. Scrolling this bar to 1000 sends channel 8
    ''' with 1000 and shows "1000" in C8.
    ''' </summary>
    Private Sub Channel8_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel8.Scroll
        Channel8.Value = e.NewValue
        C8.Text = Channel8.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 8, Channel8.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 8, Channel8.Value)
        End If
        GetTXRXData()

    End Sub

    Private Sub Channel9_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel9.Scroll
        Channel9.Value = e.NewValue
        C9.Text = Channel9.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 9, Channel9.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 9, Channel9.Value)
        End If
        GetTXRXData()

    End Sub

    Private Sub Channel10_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel10.Scroll
        Channel10.Value = e.NewValue
        C10.Text = Channel10.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 10, Channel10.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 10, Channel10.Value)
        End If
        GetTXRXData()

    End Sub

    Private Sub Channel11_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel11.Scroll
        Channel11.Value = e.NewValue
        C11.Text = Channel11.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 11, Channel11.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 11, Channel11.Value)
        End If
        GetTXRXData()

    End Sub

    Private Sub Channel12_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel12.Scroll
        Channel12.Value = e.NewValue
        C12.Text = Channel12.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 12, Channel12.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 12, Channel12.Value)
        End If
        GetTXRXData()

    End Sub

    Private Sub Channel13_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel13.Scroll
        Channel13.Value = e.NewValue
        C13.Text = Channel13.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 13, Channel13.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 13, Channel13.Value)
        End If
        GetTXRXData()

    End Sub

    Private Sub Channel14_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel14.Scroll
        Channel14.Value = e.NewValue
        C14.Text = Channel14.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 14, Channel14.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 14, Channel14.Value)
        End If
        GetTXRXData()

    End Sub

    Private Sub Channel15_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel15.Scroll
        Channel15.Value = e.NewValue
        C15.Text = Channel15.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 15, Channel15.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 15, Channel15.Value)
        End If
        GetTXRXData()

    End Sub

    ''' <summary>
    ''' Handles channel 16, the highest literal sent. No bar maps to channel 0 or 17.
    ''' </summary>
    Private Sub Channel16_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Channel16.Scroll
        Channel16.Value = e.NewValue
        C16.Text = Channel16.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 16, Channel16.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9685.SetChannel(NCDComponent1, Address1.Value, 16, Channel16.Value)
        End If
        ' Refreshes the text boxes even if the position did not change, because the scroll event
        ' can fire repeatedly while a bar is held at its end.
        GetTXRXData()

    End Sub

    ''' <summary>
    ''' Runs once when the form loads, so changing I2CBasic or I2CPorts later does not update the
    ''' port controls.
    ''' </summary>
    Private Sub frmPCA9685_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Not I2CBasic Then
            ' Only the Enterprise route uses a port, so the port group is made visible just here.
            ' On the I2CBasic route its visibility is left as the designer set it.
            I2CPortGroup.Visible = True
            ' Caps the selectable port at the count given by the opening code. For example, with
            ' I2CPorts = 4 the selector cannot go above 4.
            Port.Maximum = I2CPorts
        End If
    End Sub
End Class
