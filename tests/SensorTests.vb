''' <summary>The wireless sensors through the modem stand-in: the viewer's list, the sensor views and the sensor setup.</summary>
Public Class SensorTests

    ''' <summary>Ticks the form's timer until Done, at most 200 times.</summary>
    Private Shared Sub TickUntil(Form As Form, Done As Func(Of Boolean))
        ' If Done never becomes true, the loop gives up after 200 ticks without failing, and the
        ' caller's assertions then fail instead.
        For i = 1 To 200
            Tick(Form)
            If Done() Then Exit Sub
        Next
    End Sub

    ''' <summary>Each view, opened as the viewer opens it, shows its sensor's frame decoded into its type's fields.
    ''' Each entry: form name, then "field=value" pairs as the form shows them.</summary>
    <Theory>
    <InlineData("frmType1_TemperatureHumidity Humidity=45%", "frmType4_Thermocouple Celsius=100° Fahrenheit=212°", "frmType6_TemperaturePressure Celsius=21°")>
    <InlineData("frmType2_2ChannelPushNotification Input1=1 Input2=0", "frmType3_2ChannelADC ADC1=512 Voltage1=1.65", "frmType37_7ChPushNotificationADC AllInputs=5 IN3=1 IN2=0 ADC2=256")>
    <InlineData("frmType5_GyroMagnetoAcellero Celsius=22°", "frmType7_ImpactDetection X1=1 Z=9", "frmType8_Vibration RMSX=0.01 MINZ=0.0005 Celsius=26°",
                "frmType24_ActivityDetection Acceleration_Zg=1000 Celsius=23°", "frmType25_AssetMonitoring Node_ID=25", "frmType40_VibrationV2 RMSZ=0.03 Celsius=27°")>
    <InlineData("frmType5_GyroMagnetoAcellero Acceleration_Zg=1 Magneto_Xdps=0.00256 Gyro_Z=0.00048")>
    <InlineData("frmType9_Proximity Proximity=1200 Lux=100", "frmType10_LightSensing Lux=350", "frmType13_CurrentMonitoring Amps=5.25 Milliamps=5250")>
    <InlineData("frmType35_32BitCounter Counter=123456", "frmType36_Dual16BitCounter Counter1=100 Counter2=200")>
    Public Sub ViewsShowTheirSensorsReadings(ParamArray Views As String())
        Using D As New Device(Modem:=True)
            D.Server.PushSeconds = 0.05
            For Each View In Views
                Dim Words As String() = View.Split(" "c)
                ' The view's type is found by name in the assembly of frmSensorView, under the
                ' Alpha namespace.
                Dim F = CType(Activator.CreateInstance(GetType(Alpha.frmSensorView).Assembly.GetType("Alpha." & Words(0))), Alpha.frmSensorView)
                F.NCDComponent1 = D.Controller
                ' The last address byte is the type number from the form name in hex. For example,
                ' "frmType13_CurrentMonitoring" gives "frmType13", then 13, then "0D", so the
                ' address is 0013A200-4100000D.
                F.SensorAddress = "0013A200-410000" & CInt(Words(0).Split("_"c)(0).Substring(7)).ToString("X2")
                F.Show()
                ' The caption stays equal to the address until a frame has been shown, so a
                ' changed Text is the sign that decoding happened.
                TickUntil(F, Function() F.Text <> F.SensorAddress)
                ' The texts of the direct child controls are taken in Controls order, and each
                ' value is expected to follow its label in that order.
                Dim Texts As List(Of String) = F.Controls.Cast(Of Control).Select(Function(c) c.Text).ToList()
                For Each Pair In Words.Skip(1)
                    ' An underscore in the test data stands for a space, so "Acceleration_Zg"
                    ' matches the label "Acceleration Zg".
                    Dim NameValue As String() = Pair.Replace("_", " ").Split("="c)
                    ' The value is the text of the control right after the last control whose text
                    ' is the name. If the name is missing, LastIndexOf gives -1 and the first
                    ' control's text is compared instead.
                    Assert.Equal(NameValue(1), Texts(Texts.LastIndexOf(NameValue(0)) + 1))
                Next
                F.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ViewerListsTheModemsSensorsWithTheirTypes()
        Using D As New Device(Modem:=True)
            D.Server.PushSeconds = 0.05
            Dim V As New Alpha.frmSensorViewer With {.NCDComponent1 = D.Controller}
            V.Show()
            ' The viewer is expected to show PAN ID &H7FFF as soon as it is shown.
            Assert.Equal(&H7FFF, CInt(CType(Part(V, "SetPanID"), NumericUpDown).Value))
            Dim Table As DataGridView = Part(V, "DataTable")
            ' The wait is for 17 rows, one for each type listed below.
            TickUntil(V, Function() Table.RowCount = 17)
            ' Column 6 holds the type, and the types are sorted so the assertion does not depend
            ' on the order in which sensors arrived.
            Dim Types = Enumerable.Range(0, Table.RowCount).Select(Function(r) CInt(V.GetCellData(6, r))).OrderBy(Function(t) t)
            Assert.Equal({1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 13, 24, 25, 35, 36, 37, 40}, Types)
            ' The type-13 row is looked up by its type rather than by its position.
            Dim Row As Integer = Enumerable.Range(0, Table.RowCount).First(Function(r) V.GetCellData(6, r) = "13")
            Assert.Equal("0013A200-4100000D", V.GetCellData(0, Row))
            Assert.Equal("24-Bit Current Monitor", V.GetCellData(1, Row))
            V.Close()
        End Using
    End Sub

    ''' <summary>Setup as the viewer opens it: the modem on the configuration PAN ID, the sensor's "PGM" frame awaited,
    ''' its settings read; retries and power level written and, after a pause of the user's, read back.</summary>
    <Fact>
    Public Sub SetupReadsAndStoresASensorsSettings()
        Using D As New Device(Modem:=True)
            D.Server.PushSeconds = 0.5
            ' The modem is set to another PAN ID first, so the form must switch it to the
            ' configuration PAN ID that it then shows.
            Base.NCDLib.Wireless.S3B_API.ModemConfiguration.SetPanID(D.Controller, 31693)
            Dim F As New Base.frmSensorConfiguration With {.NCDComponent1 = D.Controller, .SensorAddress = "0013A200-41000001", .SensorType = 1, .SensorNodeID = 1}
            F.Show()
            ' Settings are only read once the sensor's "PGM" frame has made Waiting start with
            ' "Connected".
            TickUntil(F, Function() CType(Part(F, "Waiting"), Label).Text.StartsWith("Connected"))
            Assert.Equal(&H7FFF, CInt(CType(Part(F, "SetPanID"), NumericUpDown).Value))
            Assert.Equal(600, CInt(CType(Part(F, "SetDelay"), NumericUpDown).Value))
            Assert.Equal(3, CInt(CType(Part(F, "SetRetries"), NumericUpDown).Value))
            Assert.Equal(4, CInt(CType(Part(F, "SetPowerLevel"), NumericUpDown).Value))

            CType(Part(F, "SetRetries"), NumericUpDown).Value = 7
            CType(Part(F, "SetPowerLevel"), NumericUpDown).Value = 2
            CType(Part(F, "WriteConfiguration"), Button).PerformClick()
            Assert.True(CType(Part(F, "ResetNotice"), Label).Visible)
            ' With PushSeconds at 0.5, the wait is 2 + 2 × 0.5 = 3 seconds.
            Threading.Thread.Sleep(TimeSpan.FromSeconds(2 + 2 * D.Server.PushSeconds)) ' the stand-in pushes after 2 s of silence
            ' The controls are changed before the read, so 7 and 2 afterwards can only have come
            ' from the sensor.
            CType(Part(F, "SetRetries"), NumericUpDown).Value = 1
            CType(Part(F, "SetPowerLevel"), NumericUpDown).Value = 1
            CType(Part(F, "ReadSensorConfig"), Button).PerformClick()
            Assert.Equal(7, CInt(CType(Part(F, "SetRetries"), NumericUpDown).Value))
            Assert.Equal(2, CInt(CType(Part(F, "SetPowerLevel"), NumericUpDown).Value))
            F.Close()
        End Using
    End Sub

End Class
