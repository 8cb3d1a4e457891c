''' <summary>
''' Provides a window for driving a PCA9634 chip through NCDLib: one button sets the chip up, and
''' eight scroll bars each set one output channel. Every action picks one of two library paths from
''' I2CBasic. The Enterprise path also passes the value of the Port selector, and the basic path
''' leaves the port out. After each chip call, GetTXRXData copies the library's last sent and
''' received strings into two text boxes. The code that opens the form sets NCDComponent1, I2CBasic
''' and I2CPorts, because the Load handler reads the last two.
''' </summary>
Public Class frmPCA9634

    ''' <summary>
    ''' Controller passed to every chip call on this form; it is never created here, so the opener
    ''' supplies it.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' False selects the Enterprise calls, which need a port number; True selects the basic calls,
    ''' which have no port argument.
    ''' </summary>
    Public I2CBasic As Boolean
    ''' <summary>
    ''' Becomes the Port selector's maximum when the form loads, in Enterprise mode only.
    ''' </summary>
    Public I2CPorts As Integer
    Public formloading As Boolean = True

    ''' <summary>
    ''' Reads whatever the library last sent and received, so it must run after a chip call to show
    ''' that call's traffic rather than the one before it.
    ''' </summary>
    Public Sub GetTXRXData()
        txtTransmitString.Text = NCDLib.GetLastTransmitString()
        txtRecString.Text = NCDLib.GetLastReceivingString()
    End Sub

    ''' <summary>
    ''' Sends the address and the Frequency value, plus the port in Enterprise mode.
    ''' </summary>
    Private Sub Setup_PCA9634_Click(sender As Object, e As EventArgs) Handles Setup_PCA9634.Click

        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9634.Setup(NCDComponent1, Port.Value, Address1.Value, Frequency.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9634.Setup(NCDComponent1, Address1.Value, Frequency.Value)
        End If
        GetTXRXData()

    End Sub

    Private Sub Channel1_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel1.Scroll
        ' The label echoes the scroll position before the value is sent to the chip.
        C1.Text = Channel1.Value
        If Not I2CBasic Then
            ' Channel numbers are 1-based and fixed per handler; for example, dragging Channel1 to
            ' 128 sends channel 1, value 128, to the chip at Address1 on the selected port.
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9634.SetChannel(NCDComponent1, Port.Value, Address1.Value, 1, Channel1.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9634.SetChannel(NCDComponent1, Address1.Value, 1, Channel1.Value)
        End If
        GetTXRXData()
    End Sub

    Private Sub Channel2_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel2.Scroll
        C2.Text = Channel2.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9634.SetChannel(NCDComponent1, Port.Value, Address1.Value, 2, Channel2.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9634.SetChannel(NCDComponent1, Address1.Value, 2, Channel2.Value)
        End If
        GetTXRXData()
    End Sub

    Private Sub Channel3_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel3.Scroll
        C3.Text = Channel3.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9634.SetChannel(NCDComponent1, Port.Value, Address1.Value, 3, Channel3.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9634.SetChannel(NCDComponent1, Address1.Value, 3, Channel3.Value)
        End If
        GetTXRXData()
    End Sub

    Private Sub Channel4_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel4.Scroll
        C4.Text = Channel4.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9634.SetChannel(NCDComponent1, Port.Value, Address1.Value, 4, Channel4.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9634.SetChannel(NCDComponent1, Address1.Value, 4, Channel4.Value)
        End If
        GetTXRXData()
    End Sub

    Private Sub Channel5_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel5.Scroll
        C5.Text = Channel5.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9634.SetChannel(NCDComponent1, Port.Value, Address1.Value, 5, Channel5.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9634.SetChannel(NCDComponent1, Address1.Value, 5, Channel5.Value)
        End If
        GetTXRXData()
    End Sub

    Private Sub Channel6_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel6.Scroll
        C6.Text = Channel6.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9634.SetChannel(NCDComponent1, Port.Value, Address1.Value, 6, Channel6.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9634.SetChannel(NCDComponent1, Address1.Value, 6, Channel6.Value)
        End If
        GetTXRXData()
    End Sub

    Private Sub Channel7_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel7.Scroll
        C7.Text = Channel7.Value
        If Not I2CBasic Then
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9634.SetChannel(NCDComponent1, Port.Value, Address1.Value, 7, Channel7.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9634.SetChannel(NCDComponent1, Address1.Value, 7, Channel7.Value)
        End If
        GetTXRXData()
    End Sub

    Private Sub Channel8_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel8.Scroll
        C8.Text = Channel8.Value
        If Not I2CBasic Then
            ' Channel 8 is the last of the eight handlers, and each one follows the same
            ' send-then-refresh order.
            NCDLib.Enterprise.Hardware.I2C.Chip.PCA9634.SetChannel(NCDComponent1, Port.Value, Address1.Value, 8, Channel8.Value)
        Else
            NCDLib.I2CBasic.Chip.PCA9634.SetChannel(NCDComponent1, Address1.Value, 8, Channel8.Value)
        End If
        GetTXRXData()
    End Sub

    ''' <summary>
    ''' In basic mode, this handler leaves the port group's visibility and the Port maximum as the
    ''' designer set them.
    ''' </summary>
    Private Sub frmPCA9634_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not I2CBasic Then
            I2CPortGroup.Visible = True
            Port.Maximum = I2CPorts
        End If
    End Sub
End Class
