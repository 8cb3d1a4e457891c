' Drives a window for the relay flashers of a controller reached through NCDLib, with sixteen
' flasher check boxes, a speed scroll bar and three timer buttons. Check box and scroll handlers
' go through Flash, which reads one reply byte with Confirm and then calls CMD_Data to show a
' description with the last bytes NCDLib sent and received. Timer buttons first write their own
' byte sequence, with the second byte picked by frmMain.FusionClassController, then follow the
' same Confirm then CMD_Data order. Every read and write shares NCDComponent1 and UsingAPI, and
' MORE switches the form between a short and a tall height.
Imports NCDEnterprise

Public Class frmProXRRelayFlashers
    ''' <summary>
    ''' Nothing in this class assigns this controller, yet every NCDLib read and write here passes
    ''' it, so it is set from outside before any handler runs.
    ''' </summary>
    Public NCDComponent1 As NCDController
    ''' <summary>
    ''' A field initializer, so the mode is copied once when the form instance is built; later
    ''' changes to frmMain.UsingAPI do not reach this form.
    ''' </summary>
    Public UsingAPI As Boolean = frmMain.UsingAPI
    ''' <summary>
    ''' Scroll can fire several times during one drag, and each event shows the new value and does
    ''' one confirmation read through Flash.
    ''' </summary>
    Private Sub SetSpeed_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SetSpeed.Scroll
        SPEED.Text = SetSpeed.Value.ToString
        ' Relay 0 is what makes Flash pick the speed description instead of the flasher one.
        Call Flash(0, SetSpeed.Value)
    End Sub

    ''' <summary>
    ''' Reads the device reply through Confirm before updating the display, so the transmit and
    ''' receive boxes show the exchange that just ended; Relay above 0 selects the flasher text, 0
    ''' or less the speed text.
    ''' </summary>
    Public Sub Flash(Relay As Integer, Status As Integer)
        Dim status1 As Integer = CInt(Confirm())
        If Relay > 0 Then
            CMD_Data("Control Flasher:", "", False)
        Else
            CMD_Data("Set Flasher Speed", "", False)
        End If
    End Sub

    ''' <summary>
    ''' Reads a single byte and treats &amp;H55 as the only good reply; any other value shows a
    ''' message box but is still returned, so callers carry on either way and convert the Object
    ''' with CInt.
    ''' </summary>
    Public Function Confirm() As Object
        Dim status As Object = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If status <> &H55 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
        Return status
    End Function


    ''' <summary>
    ''' Each of the sixteen handlers passes its own flasher number with 1 for checked and 0 for
    ''' unchecked, so Flash5 unchecked gives Flash(5, 0).
    ''' </summary>
    Private Sub Flash1_CheckedChanged(sender As Object, e As EventArgs) Handles Flash1.CheckedChanged
        If Flash1.Checked = True Then
            Call Flash(1, 1)
        Else
            Call Flash(1, 0)
        End If
    End Sub

    Private Sub Flash2_CheckedChanged(sender As Object, e As EventArgs) Handles Flash2.CheckedChanged
        If Flash2.Checked = True Then
            Call Flash(2, 1)
        Else
            Call Flash(2, 0)
        End If
    End Sub

    Private Sub Flash3_CheckedChanged(sender As Object, e As EventArgs) Handles Flash3.CheckedChanged
        If Flash3.Checked = True Then
            Call Flash(3, 1)
        Else
            Call Flash(3, 0)
        End If
    End Sub

    Private Sub Flash4_CheckedChanged(sender As Object, e As EventArgs) Handles Flash4.CheckedChanged
        If Flash4.Checked = True Then
            Call Flash(4, 1)
        Else
            Call Flash(4, 0)
        End If
    End Sub

    Private Sub Flash5_CheckedChanged(sender As Object, e As EventArgs) Handles Flash5.CheckedChanged
        If Flash5.Checked = True Then
            Call Flash(5, 1)
        Else
            Call Flash(5, 0)
        End If
    End Sub

    Private Sub Flash6_CheckedChanged(sender As Object, e As EventArgs) Handles Flash6.CheckedChanged
        If Flash6.Checked = True Then
            Call Flash(6, 1)
        Else
            Call Flash(6, 0)
        End If
    End Sub

    Private Sub Flash7_CheckedChanged(sender As Object, e As EventArgs) Handles Flash7.CheckedChanged
        If Flash7.Checked = True Then
            Call Flash(7, 1)
        Else
            Call Flash(7, 0)
        End If
    End Sub

    Private Sub Flash8_CheckedChanged(sender As Object, e As EventArgs) Handles Flash8.CheckedChanged
        If Flash8.Checked = True Then
            Call Flash(8, 1)
        Else
            Call Flash(8, 0)
        End If
    End Sub

    Private Sub Flash9_CheckedChanged(sender As Object, e As EventArgs) Handles Flash9.CheckedChanged
        If Flash9.Checked = True Then
            Call Flash(9, 1)
        Else
            Call Flash(9, 0)
        End If
    End Sub

    Private Sub Flash10_CheckedChanged(sender As Object, e As EventArgs) Handles Flash10.CheckedChanged
        If Flash10.Checked = True Then
            Call Flash(10, 1)
        Else
            Call Flash(10, 0)
        End If
    End Sub

    Private Sub Flash11_CheckedChanged(sender As Object, e As EventArgs) Handles Flash11.CheckedChanged
        If Flash11.Checked = True Then
            Call Flash(11, 1)
        Else
            Call Flash(11, 0)
        End If
    End Sub

    Private Sub Flash12_CheckedChanged(sender As Object, e As EventArgs) Handles Flash12.CheckedChanged
        If Flash12.Checked = True Then
            Call Flash(12, 1)
        Else
            Call Flash(12, 0)
        End If
    End Sub

    Private Sub Flash13_CheckedChanged(sender As Object, e As EventArgs) Handles Flash13.CheckedChanged
        If Flash13.Checked = True Then
            Call Flash(13, 1)
        Else
            Call Flash(13, 0)
        End If
    End Sub

    Private Sub Flash14_CheckedChanged(sender As Object, e As EventArgs) Handles Flash14.CheckedChanged
        If Flash14.Checked = True Then
            Call Flash(14, 1)
        Else
            Call Flash(14, 0)
        End If
    End Sub

    Private Sub Flash15_CheckedChanged(sender As Object, e As EventArgs) Handles Flash15.CheckedChanged
        If Flash15.Checked = True Then
            Call Flash(15, 1)
        Else
            Call Flash(15, 0)
        End If
    End Sub

    Private Sub Flash16_CheckedChanged(sender As Object, e As EventArgs) Handles Flash16.CheckedChanged
        If Flash16.Checked = True Then
            Call Flash(16, 1)
        Else
            Call Flash(16, 0)
        End If
    End Sub

    ''' <summary>
    ''' Setting Checked raises CheckedChanged only for boxes whose state actually changes, so a box
    ''' already on causes no call; with six boxes off, six Flash calls and six confirmation reads
    ''' follow.
    ''' </summary>
    Private Sub AllOn_Click(sender As Object, e As EventArgs) Handles AllOn.Click
        Flash1.Checked = True
        Flash2.Checked = True
        Flash3.Checked = True
        Flash4.Checked = True
        Flash5.Checked = True
        Flash6.Checked = True
        Flash7.Checked = True
        Flash8.Checked = True
        Flash9.Checked = True
        Flash10.Checked = True
        Flash11.Checked = True
        Flash12.Checked = True
        Flash13.Checked = True
        Flash14.Checked = True
        Flash15.Checked = True
        Flash16.Checked = True
    End Sub

    ''' <summary>
    ''' Mirrors AllOn: only boxes that were checked fire their handler and send a Flash(n, 0).
    ''' </summary>
    Private Sub AllOff_Click(sender As Object, e As EventArgs) Handles AllOff.Click
        Flash1.Checked = False
        Flash2.Checked = False
        Flash3.Checked = False
        Flash4.Checked = False
        Flash5.Checked = False
        Flash6.Checked = False
        Flash7.Checked = False
        Flash8.Checked = False
        Flash9.Checked = False
        Flash10.Checked = False
        Flash11.Checked = False
        Flash12.Checked = False
        Flash13.Checked = False
        Flash14.Checked = False
        Flash15.Checked = False
        Flash16.Checked = False
    End Sub

    ''' <summary>
    ''' The command is seven bytes, and only the second byte differs between the two controller
    ''' classes, 150 or 50.
    ''' </summary>
    Private Sub Timer1_Click(sender As Object, e As EventArgs) Handles Timer1.Click
        If frmMain.FusionClassController = True Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 150, 50, 0, 0, 10, 1)
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 50, 50, 0, 0, 10, 1)
        End If
        Dim status1 As Integer = CInt(Confirm())
        CMD_Data("Start Duration Timer:", "", False)
    End Sub

    ''' <summary>
    ''' Same sequence as Timer1 except the third byte is 51 instead of 50.
    ''' </summary>
    Private Sub Timer2_Click(sender As Object, e As EventArgs) Handles Timer2.Click
        If frmMain.FusionClassController = True Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 150, 51, 0, 0, 10, 1)
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 50, 51, 0, 0, 10, 1)
        End If

        Dim status1 As Integer = CInt(Confirm())
        CMD_Data("Start Duration Timer:", "", False)
    End Sub

    ''' <summary>
    ''' Unchecking then checking Flash1 runs its handler twice when it starts checked, giving
    ''' Flash(1, 0) then Flash(1, 1); when it starts unchecked only the second assignment raises an
    ''' event.
    ''' </summary>
    Private Sub Timer3_Click(sender As Object, e As EventArgs) Handles Timer3.Click
        Flash1.Checked = False
        Flash1.Checked = True
        ' This write happens after the Flash1 handlers finish, so the command display ends on the
        ' timer exchange.
        If frmMain.FusionClassController = True Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 150, 50, 0, 0, 10, 1)
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 50, 50, 0, 0, 10, 1)
        End If
        Dim status1 As Integer = CInt(Confirm())
        CMD_Data("Start Duration Timer:", "", False)
    End Sub

    ''' <summary>
    ''' The title gets the API suffix once per load, and the link text changes only for the Fusion
    ''' class, so the designer text stays for other controllers.
    ''' </summary>
    Private Sub frmProXRRelayFlashers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If frmMain.FusionClassController = True Then
            LinkLabel1.Text = "ProXR Advanced Quick Start Guide"
        End If
        If UsingAPI Then
            Text = Text & " (API Mode)"
        End If
    End Sub

    ''' <summary>
    ''' Description carries the API note when UsingAPI is set; Component goes into CMD_Method
    ''' unchanged, and every caller in this class passes an empty string.
    ''' </summary>
    Public Sub CMD_Data(Description As String, Component As String, OneWay As Boolean)
        If Not UsingAPI Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        If Not OneWay Then
            ' The receive box is refreshed only for commands that expect a reply.
            CMD_Transmit.Text = NCDLib.GetLastTransmitString()
            CMD_Receive.Text = NCDLib.GetLastReceivingString()
        Else
            ' One-way commands still show what was sent, but the receive box gets fixed text in
            ' place of stale bytes from an earlier reply.
            CMD_Transmit.Text = NCDLib.GetLastTransmitString()
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Any exception from starting the process is caught and dropped, so a failed launch leaves the
    ''' form running with no message.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The target is chosen with the same FusionClassController test the load handler uses for the
    ''' link text, so text and destination match.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If frmMain.FusionClassController = True Then
            LinkTo("https://vendor.example/fusion-proxr-advanced-quick-start-guide/")
        Else
            LinkTo("https://vendor.example/proxr-quick-start-guide/")
        End If
    End Sub

    ''' <summary>
    ''' The button caption doubles as the state flag: "MORE" means the form is short now. The tall
    ''' height reaches the bottom of GroupBox23 plus frmMain.OSOffset and a 20 pixel margin, and the
    ''' short height stops at the bottom of FlashRate plus the same offset.
    ''' </summary>
    Private Sub MORE_Click(sender As Object, e As EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmMain.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = FlashRate.Top + FlashRate.Height + frmMain.OSOffset
        End If
    End Sub


End Class
