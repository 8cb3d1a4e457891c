' Reads the eight inputs of an ADS7828 converter through the NCD controller and shows each result
' three ways: as a bar, as a raw count and as a scaled value with a unit. Each Read_n handler
' reads one channel, and Read_18 reads all eight in order. Every handler fetches the count with
' Chip.ADS7828.Read_Channel, sets its bar through GetMax, and converts the count with Interpreter.
' GetTXRXData then copies the last transmitted and received strings into the two text boxes. The
' Type1, Resolution1, Port, Address1 and CAL controls are shared by every channel.
Imports Base.NCDLib.Enterprise.Hardware.I2C

Public Class frmADS7828
    ''' <summary>
    ''' Controller handed to every Read_Channel call; nothing in this class assigns it, so it must
    ''' be set before any Read button is used.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    Public formloading As Boolean = True

    Private Sub frmADS7828_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Ignores Resolution and always returns 4095, so every bar gets the same 0 to 4095 range. The
    ''' Refresh call repaints the form as a side effect.
    ''' </summary>
    Function GetMax(Resolution) As Integer
        Dim m As Integer = 4095
        Refresh()
        Return m
    End Function

    ''' <summary>
    ''' Scales a raw count by a per-count factor chosen from the Type text, then formats it with a
    ''' unit. The scaling only happens when Resolution is exactly "12-Bit Resolution"; otherwise V
    ''' stays 0 and the result is "0.000" plus the unit. A Type matching no case gives "0.000" with
    ''' no unit.
    ''' </summary>
    Public Function Interpreter(Type As String, Resolution As String, ADC As Int64) As String
        Dim V As Decimal
        Dim U As String = ""
        Refresh()
        Select Case Type

            Case "0-5V ADC"
                ' For example, a count of 2048 with CAL at 0 gives 2048 × 0.001220703125 (5/4096)
                ' = 2.5, shown as "2.500V". CAL adds its value in millionths of a volt to each
                ' count's weight, so a CAL of 100 adds 0.2048 to that reading.
                If Resolution = "12-Bit Resolution" Then V = ADC * (0.001220703125 + CAL.Value / 1000000)
                U = "V"
            Case "0-10V ADC"
                If Resolution = "12-Bit Resolution" Then V = ADC * (0.00244140625 + CAL.Value / 1000000)
                U = "V"
            Case "0-20V ADC"
                If Resolution = "12-Bit Resolution" Then V = ADC * (0.0048828125 + CAL.Value / 1000000)
                U = "V"
            Case "0-24V ADC"
                If Resolution = "12-Bit Resolution" Then V = ADC * (0.005859375 + CAL.Value / 1000000)
                U = "V"
            ' The current ranges use fixed factors and do not apply CAL.
            Case "4-20mA Inputs"
                If Resolution = "12-Bit Resolution" Then V = ADC * 0.0055
                U = "mA"
            Case "0-20mA Inputs"
                If Resolution = "12-Bit Resolution" Then V = ADC * 0.0055
                U = "mA"
            Case "0-40mA Inputs"
                If Resolution = "12-Bit Resolution" Then V = ADC * 0.01105
                U = "mA"
        End Select
        ' Rounds to three decimals and appends the unit with no space between them.
        Dim TempF As String = String.Concat(String.Format("{0:0.000}", V), U)
        Refresh()
        ' Because this runs on every conversion, the TX/RX boxes are refreshed after each channel,
        ' including inside Read_18.
        GetTXRXData()
        Return TempF
    End Function
    ''' <summary>
    ''' Reads channel 0 into the first row of controls. Read_2 to Read_8 repeat these steps for
    ''' channels 1 to 7.
    ''' </summary>
    Private Sub Read_1_Click(sender As Object, e As EventArgs) Handles Read_1.Click
        Dim Portx As Byte = Port.Value
        Dim Ch As Int64
        Dim Channel As Byte = 0
        ' Needs an item selected, since a SelectedIndex of -1 cannot convert to Byte. The value
        ' only reaches GetMax, which ignores it.
        Dim Res As Byte = Resolution1.SelectedIndex

        ' Channel numbers are zero-based here, so button 1 reads channel 0.
        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, Channel)

        ' Maximum is set before Value so the bar's range is in place when the reading is assigned.
        ' Value goes through Limit_Value with bounds 0 and that same maximum.
        Channel1.Maximum = GetMax(Res)
        Channel1.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        ' Right-aligns the count in six characters with group separators, so 4095 shows as "
        ' 4,095".
        RawADC1.Text = String.Format("{0,6:N0}", Ch)
        ' Every channel uses the single Type1 and Resolution1 selection, so all eight rows share
        ' one scaling.
        VC1.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)
        GetTXRXData()
    End Sub

    ''' <summary>
    ''' Same steps as Read_1, using channel 1 and the second row of controls.
    ''' </summary>
    Private Sub Read_2_Click(sender As Object, e As EventArgs) Handles Read_2.Click
        Dim Portx As Byte = Port.Value
        Dim Ch As Int64
        Dim Channel As Byte = 1
        Dim Res As Byte = Resolution1.SelectedIndex

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, Channel)

        Channel2.Maximum = GetMax(Res)
        Channel2.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC2.Text = String.Format("{0,6:N0}", Ch)
        VC2.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)
        GetTXRXData()

    End Sub

    Private Sub Read_3_Click(sender As Object, e As EventArgs) Handles Read_3.Click
        Dim Portx As Byte = Port.Value
        Dim Ch As Int64
        Dim Channel As Byte = 2
        Dim Res As Byte = Resolution1.SelectedIndex

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, Channel)

        Channel3.Maximum = GetMax(Res)
        Channel3.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC3.Text = String.Format("{0,6:N0}", Ch)
        VC3.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)
        GetTXRXData()

    End Sub

    Private Sub Read_4_Click(sender As Object, e As EventArgs) Handles Read_4.Click
        Dim Portx As Byte = Port.Value
        Dim Ch As Int64
        Dim Channel As Byte = 3
        Dim Res As Byte = Resolution1.SelectedIndex

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, Channel)

        Channel4.Maximum = GetMax(Res)
        Channel4.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC4.Text = String.Format("{0,6:N0}", Ch)
        VC4.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)
        GetTXRXData()

    End Sub

    Private Sub Read_5_Click(sender As Object, e As EventArgs) Handles Read_5.Click
        Dim Portx As Byte = Port.Value
        Dim Ch As Int64
        Dim Channel As Byte = 4
        Dim Res As Byte = Resolution1.SelectedIndex

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, Channel)

        Channel5.Maximum = GetMax(Res)
        Channel5.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC5.Text = String.Format("{0,6:N0}", Ch)
        VC5.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)
        GetTXRXData()

    End Sub

    Private Sub Read_6_Click(sender As Object, e As EventArgs) Handles Read_6.Click
        Dim Portx As Byte = Port.Value
        Dim Ch As Int64
        Dim Channel As Byte = 5
        Dim Res As Byte = Resolution1.SelectedIndex

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, Channel)

        Channel6.Maximum = GetMax(Res)
        Channel6.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC6.Text = String.Format("{0,6:N0}", Ch)
        VC6.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)
        GetTXRXData()

    End Sub

    Private Sub Read_7_Click(sender As Object, e As EventArgs) Handles Read_7.Click
        Dim Portx As Byte = Port.Value
        Dim Ch As Int64
        Dim Channel As Byte = 6
        Dim Res As Byte = Resolution1.SelectedIndex

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, Channel)

        Channel7.Maximum = GetMax(Res)
        Channel7.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC7.Text = String.Format("{0,6:N0}", Ch)
        VC7.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)
        GetTXRXData()

    End Sub

    ''' <summary>
    ''' Last single-channel reader, using channel 7 and the eighth row.
    ''' </summary>
    Private Sub Read_8_Click(sender As Object, e As EventArgs) Handles Read_8.Click
        Dim Portx As Byte = Port.Value
        Dim Ch As Int64
        Dim Channel As Byte = 7
        Dim Res As Byte = Resolution1.SelectedIndex

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, Channel)

        Channel8.Maximum = GetMax(Res)
        Channel8.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC8.Text = String.Format("{0,6:N0}", Ch)
        VC8.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)
        GetTXRXData()

    End Sub

    ''' <summary>
    ''' Reads channels 0 to 7 one after another, each into its own row. The port and address are
    ''' read once at the start, so all eight reads go to the same device.
    ''' </summary>
    Private Sub Read_18_Click(sender As Object, e As EventArgs) Handles Read_18.Click
        Dim Portx As Byte = Port.Value
        Dim Ch As Int64
        Dim Res As Byte = Resolution1.SelectedIndex

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, 0)

        Channel1.Maximum = GetMax(Res)
        Channel1.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC1.Text = String.Format("{0,6:N0}", Ch)
        VC1.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, 1)

        Channel2.Maximum = GetMax(Res)
        Channel2.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC2.Text = String.Format("{0,6:N0}", Ch)
        VC2.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, 2)

        Channel3.Maximum = GetMax(Res)
        Channel3.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC3.Text = String.Format("{0,6:N0}", Ch)
        VC3.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, 3)

        Channel4.Maximum = GetMax(Res)
        Channel4.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC4.Text = String.Format("{0,6:N0}", Ch)
        VC4.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, 4)

        Channel5.Maximum = GetMax(Res)
        Channel5.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC5.Text = String.Format("{0,6:N0}", Ch)
        VC5.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, 5)

        Channel6.Maximum = GetMax(Res)
        Channel6.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC6.Text = String.Format("{0,6:N0}", Ch)
        VC6.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, 6)

        Channel7.Maximum = GetMax(Res)
        Channel7.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC7.Text = String.Format("{0,6:N0}", Ch)
        VC7.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)

        Ch = Chip.ADS7828.Read_Channel(NCDComponent1, Portx, Address1.Value, 7)

        Channel8.Maximum = GetMax(Res)
        Channel8.Value = NCDLib.Safe.Limit_Value(Ch, 0, GetMax(Res))
        RawADC8.Text = String.Format("{0,6:N0}", Ch)
        VC8.Text = Interpreter(Type1.SelectedItem, Resolution1.SelectedItem, Ch)
        ' This final call is redundant with the one inside each Interpreter call, but it still
        ' leaves the boxes showing the exchange for channel 7.
        GetTXRXData()

    End Sub
    ''' <summary>
    ''' Shows the last transmit and receive strings kept by NCDLib, so they reflect whichever
    ''' hardware call finished most recently.
    ''' </summary>
    Sub GetTXRXData()
        txtTransmitString.Text = NCDLib.GetLastTransmitString()
        txtRecString.Text = NCDLib.GetLastReceivingString()
    End Sub
End Class
