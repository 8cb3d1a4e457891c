''' <summary>
''' Drives a form that reads and displays AC current readings from a multi-channel
''' current-monitoring device through the controller passed in NCDComponent1. On load,
''' ReadDeviceSettings queries the device's identity and sizes the form: it hides unused channels
''' and scales the bar maximums. Timer1 then polls the channel currents, writing amps and watts into
''' the text boxes. kWhTimer reads those watt values back from the text boxes and builds running
''' energy and cost totals from them. Polling stops once the form is no longer visible.
''' </summary>
Public Class frmPR53_11

    Public NCDComponent1 As NCDEnterprise.NCDController 'This is the primary component passed from the main form.
    ''' <summary>
    ''' Channel count reported by the device, from 1 to 4. The poll loop and the hiding logic both
    ''' test it.
    ''' </summary>
    Public ACChannels As Byte
    Public MaxCurrent As Integer
    ''' <summary>
    ''' Running watt-hour totals, one per channel, kept for the life of the form. ReadDeviceSettings
    ''' does not reset them.
    ''' </summary>
    Public WattHours1 As Decimal
    Public WattHours2 As Decimal
    Public WattHours3 As Decimal
    Public WattHours4 As Decimal
    Public formloading As Boolean = True


    Private Sub frmPR53_11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReadDeviceSettings()
        ' RefreshRate counts in tenths of a second, so a value of 5 gives a 500 ms poll.
        Timer1.Interval = (RefreshRate.Value * 100)
        Timer1.Start()
        kWhTimer.Start()
    End Sub

    Sub ReadDeviceSettings()
        'Clear all of the previous data, something might be more up to date here.
        ModelVariant.Text = ""
        MaxAmps.Text = ""
        MaxChannels.Text = ""
        FWVersion.Text = ""
        ACC1.Text = ""
        ACC2.Text = ""
        ACC3.Text = ""
        ACC4.Text = ""
        Watts1.Text = ""
        Watts2.Text = ""
        Watts3.Text = ""
        Watts4.Text = ""
        KWH1.Text = ""
        KWH2.Text = ""
        KWH3.Text = ""
        KWH4.Text = ""
        Cost1.Text = ""
        Cost2.Text = ""
        Cost3.Text = ""
        Cost4.Text = ""
        TotalWatts.Text = ""
        TotalCost.Text = ""
        TotalKWH.Text = ""

        ' Any failure from here down jumps to Badcomm, including an identify reply shorter than
        ' seven bytes. The text boxes are then left blank.
        On Error GoTo Badcomm
        'First - Ask the card for information to populate the form
        Dim READC() As Byte
        READC = NCDLib.Enterprise.Device.PR53_11.IdentifyDevice(Me.NCDComponent1)
        Debug.Print("Get Device Data")
        Debug.Print("Read Device Data 1: " & READC(0).ToString)
        Debug.Print("Read Device Data 2: " & READC(1).ToString)
        Debug.Print("Read Device Data 3: " & READC(2).ToString)
        Debug.Print("Read Device Data 4: " & READC(3).ToString)
        Debug.Print("Read Device Data 5: " & READC(4).ToString)
        Debug.Print("Read Device Data 6: " & READC(5).ToString)
        Debug.Print("Read Device Data 7: " & READC(6).ToString)
        Dim VariantString As String = ""
        ' Byte 0 selects the sensor type. A code outside 1 to 6 leaves the variant name empty.
        If READC(0) = 1 Then
            VariantString = "DLCT03C20"
        End If
        If READC(0) = 2 Then
            VariantString = "DLCT27C10"
        End If
        If READC(0) = 3 Then
            VariantString = "DLCT03CL20"
        End If
        If READC(0) = 4 Then
            VariantString = "OPCT16AL"
        End If
        If READC(0) = 5 Then
            VariantString = "SCT013"
        End If
        If READC(0) = 6 Then
            VariantString = "OPCT38AL"
        End If
        ModelVariant.Text = "For Use with " & VariantString & " Sensors Only."
        ' Byte 2 is the channel count and byte 1 is the current rating. Byte 3 is shown as the
        ' firmware version.
        ACChannels = READC(2)
        MaxChannels.Text = ACChannels.ToString & " Channels Available"
        ' Codes of 6 and above report their rating in units of 10 A, so a byte value of 5 means 50
        ' A.
        If READC(0) < 6 Then
            MaxCurrent = READC(1)
            MaxAmps.Text = MaxCurrent.ToString & " Amps Max per Channel"
        Else
            MaxCurrent = READC(1) * 10
            MaxAmps.Text = MaxCurrent.ToString & " Amps Max per Channel"
        End If
        FWVersion.Text = "Version: " & READC(3).ToString
        'Hide additional ACC channels that were not detected from the firmware code.
        If ACChannels < 4 Then
            AC4.Visible = False
            Label4.Visible = False
            ACC4.Visible = False
            ' The checks run from highest to lowest, so the last one that matches sets the
            ' minimum. With 3 channels the minimum is 5; with 2 it ends at 3; with 1 it ends at 2.
            RefreshRate.Minimum = 5
        End If 'A fourth channel was not detected.
        If ACChannels < 3 Then
            AC3.Visible = False
            Label3.Visible = False
            ACC3.Visible = False
            RefreshRate.Minimum = 3
        End If 'A third channel was not detected.
        If ACChannels < 2 Then
            AC2.Visible = False
            Label2.Visible = False
            ACC2.Visible = False
            RefreshRate.Minimum = 2
        End If 'A second channel was not detected.
        ' The bars count in tenths of an amp, so a 20 A rating gives a maximum of 200.
        AC1.Maximum = MaxCurrent * 10
        AC2.Maximum = AC1.Maximum
        AC3.Maximum = AC1.Maximum
        AC4.Maximum = AC1.Maximum
        Exit Sub
Badcomm:
        MsgBox("Communications Error with Secondary Processor, Remove Address Jumpers and Re-Boot Controller")
        Exit Sub
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The timer is stopped while the device is read so that ticks cannot overlap. The nodata
        ' block restarts it.
        Timer1.Enabled = False
        Debug.Print(TimeOfDay)
        Dim ACCurrents() As Byte
        ACCurrents = NCDLib.Enterprise.Device.PR53_11.ReadCurrent(Me.NCDComponent1, 1, 4) '4 bytes for each channel read.
        ' With no reply, all displays keep their last values.
        If ACCurrents Is Nothing Then GoTo nodata
        ' If the reply is too short for a channel, the error skips the remaining channels.
        ' Channels already updated keep their new values.
        On Error GoTo nodata
        If (ACChannels >= 1) Then
            ' Each channel is three big-endian bytes giving thousandths of an amp. For example, 0,
            ' 39, 16 makes 10000, which shows as 10 Amps and sets the bar to 100.
            Dim chan2 As Integer = ACCurrents(0) * 65536 + ACCurrents(1) * 256 + ACCurrents(2)
            ACC1.Text = (chan2 / 1000).ToString & " Amps"
            ' A value above the bar Maximum is held at the Maximum, so the bar pins while the
            ' text still shows the reading.
            AC1.Value = System.Math.Min(Int(chan2 / 100), AC1.Maximum)
            Watts1.Text = ((chan2 / 1000 * SystemVolts.Value).ToString("0.00"))
        End If
        If (ACChannels >= 2) Then
            Dim chan2 As Integer = ACCurrents(3) * 65536 + ACCurrents(4) * 256 + ACCurrents(5)
            ACC2.Text = (chan2 / 1000).ToString & " Amps"
            AC2.Value = System.Math.Min(Int(chan2 / 100), AC2.Maximum)
            Watts2.Text = ((chan2 / 1000 * SystemVolts.Value).ToString("0.00"))
        End If
        If (ACChannels >= 3) Then
            Dim chan2 As Integer = ACCurrents(6) * 65536 + ACCurrents(7) * 256 + ACCurrents(8)
            ACC3.Text = (chan2 / 1000).ToString & " Amps"
            AC3.Value = System.Math.Min(Int(chan2 / 100), AC3.Maximum)
            Watts3.Text = ((chan2 / 1000 * SystemVolts.Value).ToString("0.00"))
        End If
        If (ACChannels >= 4) Then
            Dim chan2 As Integer = ACCurrents(9) * 65536 + ACCurrents(10) * 256 + ACCurrents(11)
            ACC4.Text = (chan2 / 1000).ToString & " Amps"
            AC4.Value = System.Math.Min(Int(chan2 / 100), AC4.Maximum)
            Watts4.Text = ((chan2 / 1000 * SystemVolts.Value).ToString("0.00"))
        End If
nodata:
        ' Once the form is hidden, both timers stop for good, because nothing here restarts them.
        If Visible = False Then
            Timer1.Enabled = False
            kWhTimer.Enabled = False
        Else
            Timer1.Enabled = True
        End If
        ' Refreshed after every poll, even one that failed.
        GetTXRXData()
    End Sub

    Private Sub kWhTimer_Tick(sender As Object, e As EventArgs) Handles kWhTimer.Tick
        Dim Overhead As Decimal
        ' This is 10/3600, the hours in one 10 s tick, so watts times this value gives watt-hours.
        Overhead = 0.00277777777D
        ' The sum reads the displayed text, so an empty box counts as 0 and hidden channels gain
        ' nothing each 10 s tick. At 600.00 W shown, WattHours1 grows by about 1.6667.
        WattHours1 = WattHours1 + (Val(Watts1.Text) * Overhead)
        Dim TempWH As Decimal
        ' Watt-hours are divided by 1000 to give kWh for display.
        TempWH = WattHours1 / 1000
        KWH1.Text = TempWH.ToString("0.000")
        ' Cost uses the kWh value after it has been rounded to three decimals, not the exact
        ' running total.
        Cost1.Text = (Val(KWH1.Text) * Price.Value).ToString("0.00")

        WattHours2 = WattHours2 + (Val(Watts2.Text) * Overhead)
        Dim TempWH2 As Decimal
        TempWH2 = WattHours2 / 1000
        KWH2.Text = TempWH2.ToString("0.000")
        Cost2.Text = (Val(KWH2.Text) * Price.Value).ToString("0.00")

        WattHours3 = WattHours3 + (Val(Watts3.Text) * Overhead)
        Dim TempWH3 As Decimal
        TempWH3 = WattHours3 / 1000
        KWH3.Text = TempWH3.ToString("0.000")
        Cost3.Text = (Val(KWH3.Text) * Price.Value).ToString("0.00")

        WattHours4 = WattHours4 + (Val(Watts4.Text) * Overhead)
        Dim TempWH4 As Decimal
        TempWH4 = WattHours4 / 1000
        KWH4.Text = TempWH4.ToString("0.000")
        Cost4.Text = (Val(KWH4.Text) * Price.Value).ToString("0.00")

        TotalWatts.Text = (Val(Watts1.Text) + Val(Watts2.Text) + Val(Watts3.Text) + Val(Watts4.Text)).ToString
        ' The total is summed from the rounded per-channel texts. It can therefore differ slightly
        ' from the sum of the exact WattHours values.
        TotalKWH.Text = (Val(KWH1.Text) + Val(KWH2.Text) + Val(KWH3.Text) + Val(KWH4.Text)).ToString
        TotalCost.Text = (Val(TotalKWH.Text) * Price.Value).ToString("0.00")
    End Sub

    Sub GetTXRXData()
        ' Shows the last raw strings the library sent and received, for checking the
        ' communication.
        txtTransmitString.Text = NCDLib.GetLastTransmitString()
        txtRecString.Text = NCDLib.GetLastReceivingString()
    End Sub

End Class
