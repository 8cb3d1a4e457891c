' Stand-in for the hardware maker's connection dialog (not the maker's code): choose a serial port and baud rate or a
' network address and TCP port, and optionally a wireless remote node with its 64-bit destination address.
' Whatever the caller sets before ShowDialog fills the controls; after OK the properties hold the user's choice.
Namespace NCDEnterprise

    Public Class frmSelectConnection
        Inherits Form

        Public Property WirelessRemote As Boolean
        Public Property DestHigh As Long
        Public Property DestLow As Long
        Public Property UsingSerialPort As Boolean = True
        Public Property IPAddress As String = ""
        Public Property PortName As String = ""
        Public Property Baudrate As Integer = 115200
        Public Property PortNumber As Integer = 2101
        Public Property HighSpeedNetworkProfile As Boolean

        Private ReadOnly rbSerial As New RadioButton With {.Text = "Serial port"}
        Private ReadOnly rbNetwork As New RadioButton With {.Text = "Network"}
        Private ReadOnly cboPort As New ComboBox
        Private ReadOnly cboBaud As New ComboBox
        Private ReadOnly txtIP As New TextBox
        Private ReadOnly nudTcpPort As New NumericUpDown With {.Minimum = 1, .Maximum = 65535}
        Private ReadOnly chkHighSpeed As New CheckBox With {.Text = "High-speed network profile"}
        Private ReadOnly chkWireless As New CheckBox With {.Text = "Controller is a remote wireless node"}
        Private ReadOnly nudDestHigh As New NumericUpDown With {.Hexadecimal = True, .Maximum = UInteger.MaxValue}
        Private ReadOnly nudDestLow As New NumericUpDown With {.Hexadecimal = True, .Maximum = UInteger.MaxValue}
        Private ReadOnly btnOK As New Button With {.Text = "OK"}
        Private ReadOnly btnCancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}

        Public Sub New()
            Text = "Select Connection"
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(380, 330)
            AcceptButton = btnOK
            CancelButton = btnCancel

            Dim ports = ListPorts.EnumPorts()
            If ports IsNot Nothing Then cboPort.Items.AddRange(ports.Select(Function(p) CObj(p.PortName)).ToArray())
            cboBaud.Items.AddRange(New Object() {9600, 19200, 38400, 57600, 115200, 230400, 250000, 266660, 285710,
                307700, 333330, 363620, 400000, 500000, 571410, 666660, 800000, 1000000})

            Place(rbSerial, 10, 10, 200)
            Place(New Label With {.Text = "Port"}, 30, 40, 80)
            Place(cboPort, 120, 37, 120)
            Place(New Label With {.Text = "Baud rate"}, 30, 70, 80)
            Place(cboBaud, 120, 67, 120)
            Place(rbNetwork, 10, 100, 200)
            Place(New Label With {.Text = "IP address"}, 30, 130, 80)
            Place(txtIP, 120, 127, 150)
            Place(New Label With {.Text = "TCP port"}, 30, 160, 80)
            Place(nudTcpPort, 120, 157, 80)
            Place(chkHighSpeed, 30, 187, 300)
            Place(chkWireless, 10, 220, 340)
            Place(New Label With {.Text = "Destination (hex)"}, 30, 252, 100)
            Place(nudDestHigh, 140, 250, 100)
            Place(nudDestLow, 250, 250, 100)
            Place(btnOK, 190, 292, 80)
            Place(btnCancel, 280, 292, 80)

            AddHandler rbSerial.CheckedChanged, Sub() ShowChoice()
            AddHandler chkWireless.CheckedChanged, Sub() ShowChoice()
            AddHandler btnOK.Click, AddressOf OK_Click
        End Sub

        Private Sub Place(c As Control, x As Integer, y As Integer, w As Integer)
            c.SetBounds(x, y, w, c.Height)
            Controls.Add(c)
        End Sub

        ' Only the fields of the chosen connection can be edited.
        Private Sub ShowChoice()
            cboPort.Enabled = rbSerial.Checked
            cboBaud.Enabled = rbSerial.Checked
            txtIP.Enabled = Not rbSerial.Checked
            nudTcpPort.Enabled = Not rbSerial.Checked
            chkHighSpeed.Enabled = Not rbSerial.Checked
            nudDestHigh.Enabled = chkWireless.Checked
            nudDestLow.Enabled = chkWireless.Checked
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            rbSerial.Checked = UsingSerialPort
            rbNetwork.Checked = Not UsingSerialPort
            cboPort.Text = PortName
            cboBaud.Text = Baudrate.ToString()
            txtIP.Text = IPAddress
            nudTcpPort.Value = Math.Max(1, Math.Min(65535, PortNumber))
            chkHighSpeed.Checked = HighSpeedNetworkProfile
            chkWireless.Checked = WirelessRemote
            nudDestHigh.Value = DestHigh And UInteger.MaxValue
            nudDestLow.Value = DestLow And UInteger.MaxValue
            ShowChoice()
            MyBase.OnLoad(e)
        End Sub

        Private Sub OK_Click(sender As Object, e As EventArgs)
            Dim baud As Integer
            If Not Integer.TryParse(cboBaud.Text, baud) OrElse baud <= 0 Then
                MessageBox.Show("Enter a baud rate.", Text)
                Return
            End If
            UsingSerialPort = rbSerial.Checked
            PortName = cboPort.Text
            Baudrate = baud
            IPAddress = txtIP.Text.Trim()
            PortNumber = CInt(nudTcpPort.Value)
            HighSpeedNetworkProfile = chkHighSpeed.Checked
            WirelessRemote = chkWireless.Checked
            DestHigh = CLng(nudDestHigh.Value)
            DestLow = CLng(nudDestLow.Value)
            DialogResult = DialogResult.OK
        End Sub
    End Class
End Namespace
