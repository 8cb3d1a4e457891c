''' <summary>
''' Drives an AS1115 display chip from a Windows form, sending each command through one of two
''' library paths picked by I2CBasic: the Enterprise path also passes the port from the Port
''' control, the I2CBasic path passes none. Callers set NCDComponent1, I2CBasic and I2CPorts before
''' showing the form. Load then clears formloading, initializes the chip and sends the current
''' Value.
''' </summary>
Public Class frmAS1115_Display

    Public NCDComponent1 As NCDEnterprise.NCDController
    Public I2CBasic As Boolean = False
    Public I2CPorts As Integer
    ''' <summary>
    ''' Stays True until Load runs, so the change handlers exit early and control changes made while
    ''' setting up the form send nothing to the hardware.
    ''' </summary>
    Public formloading As Boolean = True

    Private Sub Value_ValueChanged(sender As Object, e As EventArgs) Handles Value.ValueChanged
        If formloading = True Then Exit Sub

        If I2CBasic = False Then
            NCDLib.Enterprise.Hardware.I2C.Chip.AS1115.DisplayValue(NCDComponent1, Convert.ToInt32(Port.Value), 0, Convert.ToInt32(Value.Value))
        Else
            NCDLib.I2CBasic.Chip.AS1115.DisplayValue(NCDComponent1, 0, Convert.ToInt32(Value.Value))
        End If

    End Sub

    Private Sub Brightness_Scroll(sender As Object, e As ScrollEventArgs) Handles Brightness.Scroll
        ' The scroll position is copied before the formloading check, so the bar still moves
        ' before the form has loaded.
        Brightness.Value = e.NewValue
        If formloading = True Then Exit Sub

        If I2CBasic = True Then I2CPortGroup.Visible = False

        If I2CBasic = False Then
            NCDLib.Enterprise.Hardware.I2C.Chip.AS1115.DisplayBrightness(NCDComponent1, Convert.ToInt32(Port.Value), 0, Brightness.Value)
        Else
            NCDLib.I2CBasic.Chip.AS1115.DisplayBrightness(NCDComponent1, 0, Brightness.Value)
        End If

        Label1.Text = "Brightness = " & Brightness.Value.ToString()

    End Sub

    Private Sub frmAS1115_Display_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        formloading = False

        If I2CBasic = False Then
            I2CPortGroup.Visible = True
            ' The upper bound comes from I2CPorts, so it must be set before the form is shown.
            Port.Maximum = Me.I2CPorts
            NCDLib.Enterprise.Hardware.I2C.Chip.AS1115.DisplayInit(NCDComponent1, Convert.ToInt32(Port.Value), 0)
            NCDLib.Enterprise.Hardware.I2C.Chip.AS1115.DisplayValue(NCDComponent1, Convert.ToInt32(Port.Value), 0, Convert.ToInt32(Value.Value))
        Else
            NCDLib.I2CBasic.Chip.AS1115.Init(NCDComponent1, 0)
            NCDLib.I2CBasic.Chip.AS1115.DisplayValue(NCDComponent1, 0, Convert.ToInt32(Value.Value))
        End If

    End Sub

    Private Sub Port_ValueChanged(sender As Object, e As EventArgs) Handles Port.ValueChanged
        If formloading = True Then Exit Sub

        ' Only the Enterprise path takes a port. This call re-initializes the chip on the newly
        ' chosen port but does not resend the value.
        NCDLib.Enterprise.Hardware.I2C.Chip.AS1115.DisplayInit(NCDComponent1, Convert.ToInt32(Port.Value), 0)

    End Sub

    Private Sub LEDPortTest_Click(sender As Object, e As EventArgs) Handles LEDPortTest.Click
        If (Me.I2CPorts = 8) Then
            For i As Integer = 1 To 8
                NCDLib.Enterprise.Hardware.I2C.Chip.AS1115.DisplayPortLocator(NCDComponent1, i, 0, 0, i)
            Next
        End If

        ' For 16 ports, ports 1 to 9 pass 0 and their own number. Ports 10 to 16 pass 1 and k, so
        ' port 12 sends 1 and 2.
        If (Me.I2CPorts = 16) Then
            For j As Integer = 1 To 9
                NCDLib.Enterprise.Hardware.I2C.Chip.AS1115.DisplayPortLocator(NCDComponent1, j, 0, 0, j)
            Next

            For k As Integer = 0 To 6
                NCDLib.Enterprise.Hardware.I2C.Chip.AS1115.DisplayPortLocator(NCDComponent1, 10 + k, 0, 1, k)
            Next
        End If
    End Sub
End Class
