' Drives a PCA9685 chip over I2C from a Windows form. A setup button sends the chip configuration
' using the chosen port, address and frequency, and each of sixteen scroll bars sends its current
' value to one numbered channel while it moves. Every handler passes the shared controller
' NCDComponent1 and then copies the last transmitted and received strings into two text boxes, so
' the raw traffic of the latest command stays visible. A drop-down changes only the sixteen
' channel captions, moving their numbering up by 16 per index.
Imports NCDEnterprise

Public Class frmPR53_37
    ''' <summary>
    ''' Controller connection used by every chip call on this form; it is never created or assigned
    ''' in this class, so the code that opens the form has to set it before any control is used.
    ''' </summary>
    Public NCDComponent1 As NCDController
    Public formloading As Boolean = True

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Reads the library's record of the most recent exchange, so it has to run right after each
    ''' chip call; called before the call, it would show the bytes of the previous command instead.
    ''' </summary>
    Sub GetTXRXData()
        txtTransmitString.Text = NCDLib.GetLastTransmitString
        txtRecString.Text = NCDLib.GetLastReceivingString
    End Sub

    ''' <summary>
    ''' Port, Address1 and Frequency are read at the moment of the click. The channel handlers read
    ''' the same Port and Address1 again on every scroll, so changing those inputs after setup sends
    ''' channel writes to whatever they hold at that later time.
    ''' </summary>
    Private Sub Setup_PCA9685_Click(sender As Object, e As EventArgs) Handles Setup_PCA9685.Click
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.Setup(NCDComponent1, Port.Value, Address1.Value, Frequency.Value)
        GetTXRXData()
    End Sub

    ''' <summary>
    ''' Each ChannelN_Scroll handler follows one pattern: it shows the bar value in the matching
    ''' label and then sends that value to channel N. For example, dragging Channel3 to 2048 shows
    ''' "2048" in C3 and calls SetChannel with channel 3 and value 2048. Scroll fires repeatedly
    ''' during a drag, so one write goes out per step.
    ''' </summary>
    Private Sub Channel1_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel1.Scroll
        ' The Integer value becomes label text through Visual Basic's implicit conversion to
        ' String.
        C1.Text = Channel1.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 1, Channel1.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel2_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel2.Scroll
        C2.Text = Channel2.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 2, Channel2.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel3_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel3.Scroll
        C3.Text = Channel3.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 3, Channel3.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel4_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel4.Scroll
        C4.Text = Channel4.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 4, Channel4.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel5_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel5.Scroll
        C5.Text = Channel5.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 5, Channel5.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel6_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel6.Scroll
        C6.Text = Channel6.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 6, Channel6.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel7_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel7.Scroll
        C7.Text = Channel7.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 7, Channel7.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel8_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel8.Scroll
        C8.Text = Channel8.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 8, Channel8.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel9_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel9.Scroll
        C9.Text = Channel9.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 9, Channel9.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel10_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel10.Scroll
        C10.Text = Channel10.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 10, Channel10.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel11_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel11.Scroll
        C11.Text = Channel11.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 11, Channel11.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel12_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel12.Scroll
        C12.Text = Channel12.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 12, Channel12.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel13_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel13.Scroll
        C13.Text = Channel13.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 13, Channel13.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel14_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel14.Scroll
        C14.Text = Channel14.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 14, Channel14.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel15_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel15.Scroll
        C15.Text = Channel15.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 15, Channel15.Value)
        GetTXRXData()
    End Sub

    Private Sub Channel16_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel16.Scroll
        C16.Text = Channel16.Value
        ' Channel numbers passed to SetChannel run from 1 to 16 across these handlers, not from 0
        ' to 15.
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 16, Channel16.Value)
        GetTXRXData()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so nothing in this class attaches it to an event. When called, it
    ''' resends channel 1's current bar value exactly as Channel1_Scroll does.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        C1.Text = Channel1.Value
        NCDLib.Enterprise.Hardware.I2C.Chip.PCA9685.SetChannel(NCDComponent1, Port.Value, Address1.Value, 1, Channel1.Value)
        GetTXRXData()
    End Sub

    ''' <summary>
    ''' Only the captions ChA to ChP change here; nothing is sent to the chip, and the scroll
    ''' handlers still pass channels 1 to 16 whichever group is shown. Index k shows 16k+1 through
    ''' 16k+16, so index 2 gives 33 to 48. Any other index, including -1 when nothing is selected,
    ''' leaves the captions as they were.
    ''' </summary>
    Private Sub ChannelReference_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ChannelReference.SelectedIndexChanged
        If ChannelReference.SelectedIndex = 0 Then
            ChA.Text = "1"
            ChB.Text = "2"
            ChC.Text = "3"
            ChD.Text = "4"
            ChE.Text = "5"
            ChF.Text = "6"
            ChG.Text = "7"
            ChH.Text = "8"
            ChI.Text = "9"
            ChJ.Text = "10"
            ChK.Text = "11"
            ChL.Text = "12"
            ChM.Text = "13"
            ChN.Text = "14"
            ChO.Text = "15"
            ChP.Text = "16"
        End If

        ' Second group: 16 × 1 + 1 = 17 up to 16 × 1 + 16 = 32.
        If ChannelReference.SelectedIndex = 1 Then
            ChA.Text = "17"
            ChB.Text = "18"
            ChC.Text = "19"
            ChD.Text = "20"
            ChE.Text = "21"
            ChF.Text = "22"
            ChG.Text = "23"
            ChH.Text = "24"
            ChI.Text = "25"
            ChJ.Text = "26"
            ChK.Text = "27"
            ChL.Text = "28"
            ChM.Text = "29"
            ChN.Text = "30"
            ChO.Text = "31"
            ChP.Text = "32"
        End If

        If ChannelReference.SelectedIndex = 2 Then
            ChA.Text = "33"
            ChB.Text = "34"
            ChC.Text = "35"
            ChD.Text = "36"
            ChE.Text = "37"
            ChF.Text = "38"
            ChG.Text = "39"
            ChH.Text = "40"
            ChI.Text = "41"
            ChJ.Text = "42"
            ChK.Text = "43"
            ChL.Text = "44"
            ChM.Text = "45"
            ChN.Text = "46"
            ChO.Text = "47"
            ChP.Text = "48"
        End If

        ' Index 3 is the highest handled, so 64 is the largest caption number shown; ChP gets 16 ×
        ' 3 + 16 = 64.
        If ChannelReference.SelectedIndex = 3 Then
            ChA.Text = "49"
            ChB.Text = "50"
            ChC.Text = "51"
            ChD.Text = "52"
            ChE.Text = "53"
            ChF.Text = "54"
            ChG.Text = "55"
            ChH.Text = "56"
            ChI.Text = "57"
            ChJ.Text = "58"
            ChK.Text = "59"
            ChL.Text = "60"
            ChM.Text = "61"
            ChN.Text = "62"
            ChO.Text = "63"
            ChP.Text = "64"
        End If
    End Sub
End Class
