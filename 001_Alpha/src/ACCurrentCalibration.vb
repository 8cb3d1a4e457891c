''' <summary>
''' Form that reads up to six 16-bit calibration values from a device when it opens or on request,
''' lets the user edit them, and writes all six back. Reads go through
''' LoadCalibrationDataFromController, which sends one request frame and checks the reply's trailing
''' checksum before filling the CAL controls. Writes send one frame per channel, each followed by a
''' one-byte read in Confirm. NCDComponent1, UsingAPI, ACChannels and DeviceAddress are public
''' fields that are used as soon as the form loads. A separate helper scales an errant calibration
''' value by the ratio of meter reading to sensor reading to suggest a corrected one.
''' </summary>
Public Class ACCurrentCalibration
    Public NCDComponent1 As NCDEnterprise.NCDController
    Public UsingAPI As Boolean = True
    Public ACChannels As Byte
    Public DeviceAddress As Decimal

    Private Sub ACCurrentCalibration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadCalibrationDataFromController()
    End Sub

    Private Sub ReadButton_Click(sender As Object, e As EventArgs) Handles ReadButton.Click
        LoadCalibrationDataFromController()
    End Sub

    Private Sub WriteButton_Click(sender As Object, e As EventArgs) Handles WriteButton.Click
        ' The form stays disabled through all six writes, so the user can't edit values or start
        ' another read or write mid-transfer.
        Me.Enabled = False

        Dim MSB1 As Byte = NCDLib.Math.GetMSB(CAL1.Value)
        Dim LSB1 As Byte = NCDLib.Math.GetLSB(CAL1.Value)
        ' Each checksum is MSB plus LSB plus twice the channel number, kept to the low 8 bits;
        ' e.g. MSB 1 and LSB 44 on channel 1 give 1 + 44 + 2 = 47.
        Dim Checksum1 As Byte = (CInt(MSB1) + LSB1 + 2) And 255

        Dim MSB2 As Byte = NCDLib.Math.GetMSB(CAL2.Value)
        Dim LSB2 As Byte = NCDLib.Math.GetLSB(CAL2.Value)
        Dim Checksum2 As Byte = (CInt(MSB2) + LSB2 + 4) And 255

        Dim MSB3 As Byte = NCDLib.Math.GetMSB(CAL3.Value)
        Dim LSB3 As Byte = NCDLib.Math.GetLSB(CAL3.Value)
        Dim Checksum3 As Byte = (CInt(MSB3) + LSB3 + 6) And 255

        Dim MSB4 As Byte = NCDLib.Math.GetMSB(CAL4.Value)
        Dim LSB4 As Byte = NCDLib.Math.GetLSB(CAL4.Value)
        Dim Checksum4 As Byte = (CInt(MSB4) + LSB4 + 8) And 255

        Dim MSB5 As Byte = NCDLib.Math.GetMSB(CAL5.Value)
        Dim LSB5 As Byte = NCDLib.Math.GetLSB(CAL5.Value)
        Dim Checksum5 As Byte = (CInt(MSB5) + LSB5 + 10) And 255

        Dim MSB6 As Byte = NCDLib.Math.GetMSB(CAL6.Value)
        Dim LSB6 As Byte = NCDLib.Math.GetLSB(CAL6.Value)
        Dim Checksum6 As Byte = (CInt(MSB6) + LSB6 + 12) And 255

        ' Frames go out one channel at a time, and each is followed by Confirm, so the reply byte
        ' to one write is consumed before the next frame is sent. All six channels are written
        ' whatever ACChannels holds.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {188, 50, 9, DeviceAddress, 146, 106, 4, 1, 1, MSB1, LSB1, Checksum1, 0}) : Confirm(1)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {188, 50, 9, DeviceAddress, 146, 106, 4, 2, 2, MSB2, LSB2, Checksum2, 0}) : Confirm(2)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {188, 50, 9, DeviceAddress, 146, 106, 4, 3, 3, MSB3, LSB3, Checksum3, 0}) : Confirm(3)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {188, 50, 9, DeviceAddress, 146, 106, 4, 4, 4, MSB4, LSB4, Checksum4, 0}) : Confirm(4)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {188, 50, 9, DeviceAddress, 146, 106, 4, 5, 5, MSB5, LSB5, Checksum5, 0}) : Confirm(5)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {188, 50, 9, DeviceAddress, 146, 106, 4, 6, 6, MSB6, LSB6, Checksum6, 0}) : Confirm(6)

        Me.Enabled = True
    End Sub

    Public Sub Confirm(Channel As Integer)
        ' Reads a single reply byte and only prints it with the channel number; its value is not
        ' checked.
        Dim ReadBack As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Debug.Print(Channel.ToString() & ":" & ReadBack.ToString)
    End Sub

    Public Sub LoadCalibrationDataFromController()

        Debug.Print(ACChannels)

        Debug.Print("Channels:" & ACChannels.ToString)

        ' The reply holds two bytes per channel plus one checksum byte, e.g. 6 channels give 13
        ' bytes.
        Dim DataPackageLength As Integer = (ACChannels * 2) + 1

        'Request x * 2 bytes of Data
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI,
                {188, 50, 10, DeviceAddress, 146, 106, 3, 1, ACChannels, 0, 0, ACChannels, DeviceAddress + 1, DataPackageLength})

        Dim RBData() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, (DataPackageLength))

        If RBData IsNot Nothing Then
            ' The last byte of the reply is the checksum sent by the device.
            Dim Checksum0 As Integer = RBData(ACChannels * 2)

            Dim Checksum As Integer = 0

            ' Sums every data byte before the checksum byte; only the low 8 bits are compared, so
            ' data bytes 1 and 44 expect a checksum of 45.
            For index2 = 0 To (ACChannels * 2) - 1
                Checksum = Checksum + RBData(index2)
            Next

            If (Checksum And 255) <> Checksum0 Then
                Debug.Print("Checksum Calculation Error: " & Checksum.ToString() & ":" & Checksum0.ToString())
                ' On a mismatch no CAL control is updated, and the previously shown values remain.
                Exit Sub
            End If

            Debug.Print("1:" & ((RBData(0) * 256) + RBData(1)).ToString())
            ' Each channel value is big-endian: the high byte times 256 plus the low byte, e.g. 1
            ' and 44 give 300.
            CAL1.Value = NCDLib.Safe.Limit_16BIT((RBData(0) * 256) + RBData(1))

            ' Channels beyond ACChannels are not in the reply, so their controls keep their
            ' previous values.
            If ACChannels > 1 Then
                Debug.Print("2:" & ((RBData(2) * 256) + RBData(3)).ToString())
                CAL2.Value = NCDLib.Safe.Limit_16BIT((RBData(2) * 256) + RBData(3))
            End If

            If ACChannels > 2 Then
                Debug.Print("3:" & ((RBData(4) * 256) + RBData(5)).ToString())
                CAL3.Value = NCDLib.Safe.Limit_16BIT((RBData(4) * 256) + RBData(5))
            End If

            If ACChannels > 3 Then
                Debug.Print("4:" & ((RBData(6) * 256) + RBData(7)).ToString())
                CAL4.Value = NCDLib.Safe.Limit_16BIT((RBData(6) * 256) + RBData(7))
            End If

            If ACChannels > 4 Then
                Debug.Print("5:" & ((RBData(8) * 256) + RBData(9)).ToString())
                CAL5.Value = NCDLib.Safe.Limit_16BIT((RBData(8) * 256) + RBData(9))
            End If

            If ACChannels > 5 Then
                Debug.Print("6:" & ((RBData(10) * 256) + RBData(11)).ToString())
                CAL6.Value = NCDLib.Safe.Limit_16BIT((RBData(10) * 256) + RBData(11))
            End If
        End If
    End Sub

    ''' <summary>
    ''' All three inputs lead to the same recalculation, so Result updates whenever any one of them
    ''' changes.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles MeterReading.ValueChanged
        CalculateNewCalibrationValue()
    End Sub

    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles ErrantCalibrationValue.ValueChanged
        CalculateNewCalibrationValue()
    End Sub

    Private Sub NumericUpDown3_ValueChanged(sender As Object, e As EventArgs) Handles SensorReading.ValueChanged
        CalculateNewCalibrationValue()
    End Sub

    Public Sub CalculateNewCalibrationValue()
        Try
            ' The suggested value is meter over sensor times the errant value, truncated by Int;
            ' e.g. 10 / 8 * 1000 = 1250. A zero sensor reading makes the division throw, and the
            ' empty Catch then leaves Result unchanged.
            Result.Text = Int((MeterReading.Value / SensorReading.Value) * ErrantCalibrationValue.Value)

        Catch
        End Try

    End Sub
End Class
