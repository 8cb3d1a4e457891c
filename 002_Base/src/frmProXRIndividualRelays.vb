''' <summary>
''' Lets the user switch on, switch off or read a single relay on a controller. On load, the form
''' sizes four sliders from the controller's bank count. Each slider's ValueChanged handler sends
''' 254, a command byte, and the relay index split into two bytes, then reads a one-byte reply.
''' CMD_Data then shows the command description and the last transmitted and received strings. Every
''' exchange goes through NCDComponent1 and the UsingAPI flag, so NCDComponent1 must be assigned
''' before the form loads.
''' </summary>
Public Class frmProXRIndividualRelays
    Public NCDComponent1 As NCDEnterprise.NCDController
    Public UsingAPI As Boolean = frmMain.UsingAPI
    Private Sub frmProXRIndividualRelays_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If UsingAPI Then Me.Text = Me.Text & " (API Mode)"
        ' Each bank adds 8 relays and indexes start at 0, so 4 banks give a maximum of 31. Zero
        ' banks give -1, which fails the test, and the slider maxima stay at their designer
        ' values.
        Dim Addresses As Integer = (GetAttachedBanks() * 8) - 1
        If (Addresses > 0) Then
            Me.TurnOnSelected.Maximum = Addresses
            Me.TurnOffSelected.Maximum = Addresses
            Me.SBBM.Maximum = Addresses
            Me.ReadSelected.Maximum = Addresses
        Else
            '   if we have a 0 return, Could not establish communications.
        End If
    End Sub
    Function GetAttachedBanks()
        ' Value read from controller address 10 is taken as the number of attached banks; 0 means
        ' no answer.
        Dim Temp As Integer = GetEE(10)
        If Temp > 0 Then
            GetAttachedBanks = Temp
        Else
            MsgBox("Unable to Communicate with Controller.")
            GetAttachedBanks = 0
        End If

    End Function
    Public Function GetEE(ByVal Addr As Integer)
        ' Sends 254, 53 and the address, then reads one reply byte. A -1 read result is mapped to
        ' 0, so callers cannot tell a failed read from a stored 0.
        WriteBytesAPI(NCDComponent1, UsingAPI, CInt(254), CInt(53), Addr)
        GetEE = Confirm()
        If (GetEE = -1) Then
            GetEE = 0
        End If
    End Function
    Public Function Confirm()
        Confirm = ReadByteAPI(NCDComponent1, UsingAPI)
    End Function
    Private Sub TurnOnSelected_Scroll(sender As Object, e As ScrollEventArgs) Handles TurnOnSelected.Scroll
        ' Updates the text box while dragging, and Refresh repaints it at once, before
        ' ValueChanged fires.
        TextBox1.Text = TurnOnSelected.Value
        TextBox1.Refresh()
    End Sub
    Private Sub TurnOnSelected_ValueChanged(sender As Object, e As EventArgs) Handles TurnOnSelected.ValueChanged
        TextBox1.Text = TurnOnSelected.Value
        ' Index split into a low byte and a high part; for any index below 256 the high part is 0,
        ' so relay 40 is sent as 40, 0.
        Dim LoNib As Integer = (TurnOnSelected.Value And &HFF)
        Dim HiNib As Integer = (TurnOnSelected.Value And &HFF00) / 255
        ' Command 48 after 254 turns on the selected relay.
        WriteBytesAPI(NCDComponent1, UsingAPI, CInt(254), CInt(48), LoNib, HiNib)
        ' The reply byte is read before CMD_Data runs, so the displayed receive string belongs to
        ' this exchange.
        Dim Temp As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Turn On Selected Relay:", "", False)
    End Sub
    Private Sub TurnOffSelected_Scroll(sender As Object, e As ScrollEventArgs) Handles TurnOffSelected.Scroll
        TextBox2.Text = TurnOffSelected.Value
        TextBox2.Refresh()
    End Sub
    Private Sub TurnOffSelected_ValueChanged(sender As Object, e As EventArgs) Handles TurnOffSelected.ValueChanged
        TextBox2.Text = TurnOffSelected.Value
        Dim LoNib As Integer = (TurnOffSelected.Value And &HFF)
        Dim HiNib As Integer = (TurnOffSelected.Value And &HFF00) / 255
        ' Command 47 turns off the selected relay.
        WriteBytesAPI(NCDComponent1, UsingAPI, CInt(254), CInt(47), LoNib, HiNib)
        Dim Temp As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Turn Off Selected Relay:", "", False)
    End Sub
    Private Sub SBBM_Scroll(sender As Object, e As ScrollEventArgs) Handles SBBM.Scroll
        TextBox3.Text = SBBM.Value
        TextBox3.Refresh()
    End Sub
    Private Sub SBBM_ValueChanged(sender As Object, e As EventArgs) Handles SBBM.ValueChanged
        TextBox3.Text = SBBM.Value
        Dim LoNib As Integer = (SBBM.Value And &HFF)
        Dim HiNib As Integer = (SBBM.Value And &HFF00) / 255
        ' Command 46 turns all relays off and then the selected one on.
        WriteBytesAPI(NCDComponent1, UsingAPI, CInt(254), CInt(46), LoNib, HiNib)
        Dim Temp As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Turn Off All Relays, Turn On Selected Relay (Safe Break Before Make):", "", False)
    End Sub

    Private Sub ReadSelected_Scroll(sender As Object, e As ScrollEventArgs) Handles ReadSelected.Scroll
        TextBox4.Text = ReadSelected.Value
        TextBox4.Refresh()
        TextBox5.Refresh()
    End Sub

    Private Sub ReadSelected_ValueChanged(sender As Object, e As EventArgs) Handles ReadSelected.ValueChanged
        TextBox4.Text = ReadSelected.Value
        Dim LoNib As Integer = (ReadSelected.Value And &HFF)
        Dim HiNib As Integer = (ReadSelected.Value And &HFF00) / 255
        ' Command 44 requests the status of the selected relay.
        WriteBytesAPI(NCDComponent1, UsingAPI, CInt(254), CInt(44), LoNib, HiNib)
        Dim Temp As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        ' -1 means no reply, so the status box keeps its old text.
        If Temp = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        ' Any nonzero reply counts as ON.
        If (Temp = 0) Then
            'OFF
            TextBox5.Text = "OFF"
        Else
            'ON
            TextBox5.Text = "ON"
        End If
        TextBox5.Refresh()
        CMD_Data("Read On/Off Status of Selected Relay:", "", False)

    End Sub
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        CMD_Description.Text = Description
        ' OneWay commands show a placeholder instead of a transmit string; every caller here
        ' passes False.
        If Not (OneWay) Then
            If UsingAPI Then
                CMD_Transmit.Text = GetLastTransmitString() & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
            Else
                CMD_Transmit.Text = GetLastTransmitString()
            End If
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub
    Public Sub LinkTo(ByVal Address As String)
        ' A failure to open the target is swallowed, so the click does nothing.
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
            ' Invalid Address! File or Web does not exist!  
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("https://vendor.example/proxr-quick-start-guide/")
    End Sub

    Private Sub MORE_Click(sender As Object, e As EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            ' The height is first set to a fixed value, then recomputed from the bottom of the
            ' group box plus frmMain.OSOffset, so the last assignment decides the final size.
            Me.Height = 426
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmMain.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = 291
            Me.Height = GroupBox4.Top + GroupBox4.Height + frmMain.OSOffset
        End If

    End Sub
End Class
