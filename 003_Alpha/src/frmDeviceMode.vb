''' <summary>
''' Shows whether a connected controller is in run or configuration mode and lets the user switch
''' remote configuration mode on or off. On load it tags the title when UsingAPI is set and starts
''' Timer1, which polls the device with Test2Way on each tick and recolors Label1 and Label2 from
''' the returned code; closing the form stops the timer. Both buttons call ConfigurationMode and
''' then CMD_Data to echo the exchange. NCDComponent1 is passed to every device call and is not
''' assigned in this class.
''' </summary>
Public Class frmDeviceMode
    Public NCDComponent1
    Public UsingAPI As Boolean = True

    Private Sub frmDeviceMode_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Stop()
    End Sub

    Private Sub frmDeviceMode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If UsingAPI Then
            Text = Text & " (API Mode)"
        End If

        Timer1.Start()
    End Sub

    Private Sub RemoteConfig_Click(sender As Object, e As EventArgs) Handles RemoteConfig.Click
        Dim StatusCode As Integer
        StatusCode = NCDLib.Enterprise.Setup.ConfigurationMode(NCDComponent1, 120)
        CMD_Data("Remote Configuration Mode for 120 Seconds:")
    End Sub

    Private Sub CancelRemoteConfig_Click(sender As Object, e As EventArgs) Handles CancelRemoteConfig.Click
        Dim StatusCode As Integer
        StatusCode = NCDLib.Enterprise.Setup.ConfigurationMode(NCDComponent1, 0)
        CMD_Data("Cancel Remote Configuration Mode:")
    End Sub

    Private Sub MORE_Click(sender As Object, e As EventArgs) Handles MORE.Click
        ' The button caption doubles as the toggle state, so renaming it would break the switch;
        ' 285 shows the taller layout and 192 the shorter one.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Height = 285
        Else
            MORE.Text = "MORE"
            Height = 192
        End If
    End Sub

    Sub CMD_Data(ByVal Description As String)
        CMD_Description.Text = Description
        ' Reads the library's last sent and received strings, so this must run right after the
        ' device call it describes.
        CMD_Transmit.Text = NCDLib.GetLastTransmitString()
        CMD_Receive.Text = NCDLib.GetLastReceivingString()

    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim StatusCode As Integer
        StatusCode = NCDLib.Enterprise.Setup.Test2Way(NCDComponent1)
        Debug.Print(StatusCode.ToString)
        Select Case StatusCode
            ' A code of -1, or any code other than 85 or 86, leaves both labels showing their
            ' previous state.
            Case -1
            Case 85
                Label1.BackColor = Drawing.Color.Lime
                Label1.Text = "RUN MODE"
                Label2.Text = "This device is Currently in RUN Mode.  Run Mode should be used after you have configured your device settings.  Run mode is for daily use of this controller."
            Case 86
                Label1.BackColor = Drawing.Color.Red
                Label1.Text = "CONFIGURATION MODE"
                Label2.Text = "This device is Currently in Configuration Mode.  Configuration Mode should be used to Change Device Settings ONLY, Performance is Limited in this Mode."
        End Select
    End Sub
End Class
