' Reads a current-monitoring device's identity, sizes up to four channel displays from it, then
' polls channel currents on a timer and accumulates energy use and cost. Load calls
' ReadDeviceSettings before starting the timers, so ACChannels and MaxCurrent are set before
' Timer1_Tick uses them to pick channels and scale bars. Timer1_Tick writes watt readings as text,
' and kWhTimer_Tick parses that text back with Val to grow the WattHours fields. NCDComponent1
' must hold a controller before Load runs, since every device call goes through it.
Imports NCDEnterprise

Public Class frmPR53_11
    Public NCDComponent1 As NCDController
    Public ACChannels As Byte
    Public MaxCurrent As Integer

    ''' <summary>
    ''' Running watt-hour totals per channel; nothing here resets them, so they grow on every
    ''' kWhTimer tick for the life of the form.
    ''' </summary>
    Public WattHours1 As Decimal
    Public WattHours2 As Decimal
    Public WattHours3 As Decimal
    Public WattHours4 As Decimal

    Public formloading As Boolean = True
    Private Sub frmPR53_11_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ReadDeviceSettings()

        ' The interval is RefreshRate times 100 ms, so a value of 5 gives 500 ms between current
        ' reads.
        Timer1.Interval = CInt(RefreshRate.Value * 100)
        Timer1.Start()
        kWhTimer.Start()
    End Sub
    Public Sub ReadDeviceSettings()
        ' Blanking every field first means a failed read leaves empty text, which Val later reads
        ' as 0 when accumulating energy.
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

        ' Any failure in identification or in indexing b jumps to the message, leaving ACChannels
        ' and MaxCurrent at their previous values, which start at 0.
        On Error GoTo L0
        Dim b() As Byte = NCDLib.Enterprise.Device.PR53_11.IdentifyDevice(NCDComponent1)
        Debug.Print("Get Device Data")
        Debug.Print("Read Device Data 1: " & b(0).ToString)
        Debug.Print("Read Device Data 2: " & b(1).ToString)
        Debug.Print("Read Device Data 3: " & b(2).ToString)
        Debug.Print("Read Device Data 4: " & b(3).ToString)
        Debug.Print("Read Device Data 5: " & b(4).ToString)
        Debug.Print("Read Device Data 6: " & b(5).ToString)
        Debug.Print("Read Device Data 7: " & b(6).ToString)
        Dim myModelString As String = ""
        ' An identity byte outside 1 to 6 leaves the model string empty.
        If b(0) = 1 Then
            myModelString = "DLCT03C20"
        End If
        If b(0) = 2 Then
            myModelString = "DLCT27C10"
        End If
        If b(0) = 3 Then
            myModelString = "DLCT03CL20"
        End If
        If b(0) = 4 Then
            myModelString = "OPCT16AL"
        End If
        If b(0) = 5 Then
            myModelString = "SCT013"
        End If
        If b(0) = 6 Then
            myModelString = "OPCT38AL"
        End If

        ModelVariant.Text = "For Use with " & myModelString & " Sensors Only."
        ACChannels = b(2)
        MaxChannels.Text = ACChannels.ToString & " Channels Available"

        ' Below code 6, b(1) is already amps; from 6 up it is scaled by 10, so b(1) = 10 gives 100
        ' A.
        If b(0) < 6 Then
            MaxCurrent = b(1)
            MaxAmps.Text = MaxCurrent.ToString & " Amps Max per Channel"
        Else
            MaxCurrent = b(1) * 10
            MaxAmps.Text = MaxCurrent.ToString & " Amps Max per Channel"
        End If

        FWVersion.Text = "Version: " & b(3).ToString

        ' These checks run from 4 down to 2, so the smallest applicable minimum wins: with one
        ' channel the minimum ends at 2.
        If ACChannels < 4 Then
            AC4.Visible = False
            Label4.Visible = False
            ACC4.Visible = False
            RefreshRate.Minimum = 5
        End If

        If ACChannels < 3 Then
            AC3.Visible = False
            Label3.Visible = False
            ACC3.Visible = False
            RefreshRate.Minimum = 3
        End If

        If ACChannels < 2 Then
            AC2.Visible = False
            Label2.Visible = False
            ACC2.Visible = False
            RefreshRate.Minimum = 2
        End If

        ' Bars count tenths of an amp, matching Temp / 100 in Timer1_Tick; a 20 A maximum gives
        ' 200.
        AC1.Maximum = MaxCurrent * 10
        AC2.Maximum = AC1.Maximum
        AC3.Maximum = AC1.Maximum
        AC4.Maximum = AC1.Maximum

        Exit Sub
L0:
        MsgBox("Communications Error with Secondary Processor, Remove Address Jumpers and Re-Boot Controller")
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabled while reading so a slow read cannot overlap the next tick; L0 re-enables it.
        Timer1.Enabled = False
        Debug.Print(TimeOfDay)

        ' The reply carries 3 big-endian bytes per channel, in thousandths of an amp.
        Dim cmd() As Byte = NCDLib.Enterprise.Device.PR53_11.ReadCurrent(NCDComponent1, 1, 4)

        If cmd IsNot Nothing Then
            ' Any error here skips the remaining channels and jumps to L0. A reading above a bar's
            ' Maximum is held at the Maximum, so the bar pins while the text shows the reading.
            On Error GoTo L0
            If ACChannels >= 1 Then
                ' Example: bytes 0, 19, 136 give 5000, shown as 5 Amps, a bar of 50, and 600.00
                ' watts with SystemVolts at 120.
                Dim Temp1 As Integer = (cmd(0) * 65536) + (cmd(1) * 256) + cmd(2)
                ' Int rounds down, so the bar moves in whole tenths of an amp.
                Dim Volts1 As Integer = Int(Temp1 / 100)
                ACC1.Text = (Temp1 / 1000).ToString & " Amps"
                AC1.Value = System.Math.Min(Volts1, AC1.Maximum)
                Watts1.Text = CDbl((Temp1 / 1000) * CDbl(SystemVolts.Value)).ToString("0.00")
            End If
            If ACChannels >= 2 Then
                Dim Temp2 As Integer = (cmd(3) * 65536) + (cmd(4) * 256) + cmd(5)
                Dim Volts2 As Integer = Int(Temp2 / 100)
                ACC2.Text = (Temp2 / 1000).ToString & " Amps"
                AC2.Value = System.Math.Min(Volts2, AC2.Maximum)
                Watts2.Text = CDbl((Temp2 / 1000) * CDbl(SystemVolts.Value)).ToString("0.00")
            End If
            If ACChannels >= 3 Then
                Dim Temp3 As Integer = (cmd(6) * 65536) + (cmd(7) * 256) + cmd(8)
                Dim Volts3 As Integer = Int(Temp3 / 100)
                ACC3.Text = (Temp3 / 1000).ToString & " Amps"
                AC3.Value = System.Math.Min(Volts3, AC3.Maximum)
                Watts3.Text = CDbl((Temp3 / 1000) * CDbl(SystemVolts.Value)).ToString("0.00")
            End If
            If ACChannels >= 4 Then
                Dim Temp4 As Integer = (cmd(9) * 65536) + (cmd(10) * 256) + cmd(11)
                Dim Volts4 As Integer = Int(Temp4 / 100)
                ACC4.Text = (Temp4 / 1000).ToString & " Amps"
                AC4.Value = System.Math.Min(Volts4, AC4.Maximum)
                Watts4.Text = CDbl((Temp4 / 1000) * CDbl(SystemVolts.Value)).ToString("0.00")
            End If
        End If
L0:
        ' Hiding the form stops both timers; otherwise the next reading is scheduled.
        If Me.Visible = False Then
            Timer1.Enabled = False
            kWhTimer.Enabled = False
        Else
            Timer1.Enabled = True
        End If
    End Sub


    Private Sub kWhTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kWhTimer.Tick

        'conversion value from watts to watt-hours for each 10 second tick
        'example: 1 watt for 10 seconds is 0.00277777 watt-hours
        Dim secondConversionValue As Decimal = 0.00277777777D

        ' Val on the watt text makes hidden or blank channels add 0; 600 W adds about 1.667 Wh per
        ' tick.
        WattHours1 += Val(Watts1.Text) * secondConversionValue
        Dim current1kwh As Decimal = WattHours1 / 1000
        KWH1.Text = CStr(current1kwh.ToString("0.000"))
        ' Cost is priced from the three-decimal kWh text, not the full-precision total.
        Cost1.Text = (Val(KWH1.Text) * Price.Value).ToString("0.00")

        WattHours2 += Val(Watts2.Text) * secondConversionValue
        Dim current2kwh As Decimal = WattHours2 / 1000
        KWH2.Text = CStr(current2kwh.ToString("0.000"))
        Cost2.Text = (Val(KWH2.Text) * Price.Value).ToString("0.00")

        WattHours3 += Val(Watts3.Text) * secondConversionValue
        Dim current3kwh As Decimal = WattHours3 / 1000
        KWH3.Text = CStr(current3kwh.ToString("0.000"))
        Cost3.Text = (Val(KWH3.Text) * Price.Value).ToString("0.00")

        WattHours4 += Val(Watts4.Text) * secondConversionValue
        Dim current4kwh As Decimal = WattHours4 / 1000
        KWH4.Text = CStr(current4kwh.ToString("0.000"))
        Cost4.Text = (Val(KWH4.Text) * Price.Value).ToString("0.00")

        ' Totals are summed from the displayed, already rounded texts; TotalKWH is left
        ' unformatted, and TotalCost prices that summed value.
        TotalWatts.Text = (Val(Watts1.Text) + Val(Watts2.Text) + Val(Watts3.Text) + Val(Watts4.Text)).ToString
        TotalKWH.Text = (Val(KWH1.Text) + Val(KWH2.Text) + Val(KWH3.Text) + Val(KWH4.Text)).ToString
        TotalCost.Text = (Val(TotalKWH.Text) * Price.Value).ToString("0.00")

    End Sub
End Class
