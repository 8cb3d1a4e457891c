' Handles the control panel form's startup, shutdown and serial port settings. Load puts the
' controller in configuration mode 0, reads the settings, then runs UIRules, RefreshMux and
' CheckMode in that order. Changing the port 2 interface rebuilds the port 2 baud list, and
' picking a baud rate on either port turns the chosen text into a chip value for ChangeBaudRate.
' The checkbox, key text, target and Read button handlers mostly rerun UIRules, and share the
' formloading, readAlready and EncryptionChanged fields with the rest of the class.
Partial Public Class frmControlPanels
    Inherits System.Windows.Forms.Form

    Private Sub MainForm_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Cleared first, so from here on the WirelessTarget handler stops skipping and runs
        ' UIRules.
        formloading = False
        'turn the relay on 
        NCDLib.Enterprise.Setup.ConfigurationMode(NCDComponent1, 0)
        'This function reads all the settings from the relay
        ReadSettings()
        ' Set only after ReadSettings returns, so it marks that one full read has finished.
        readAlready = True
        'Start UI rules to enforce the dependencies in the relay
        UIRules()
        'There are 4 MUX settings, this sets them if your relay has more than one
        'this function refreshes those other settings as they can differ
        RefreshMux()
        'Checks and changes the Mode Settings. Just used for display
        CheckMode()
    End Sub

    ''' <summary>
    ''' Runs on FormClosed with the same mode value, 0, that Load uses.
    ''' </summary>
    Private Sub MainForm_unload(sender As Object, e As EventArgs) Handles Me.FormClosed
        'when unloading, set back to operational mode
        NCDLib.Enterprise.Setup.ConfigurationMode(NCDComponent1, 0)
    End Sub


    Private Sub Port1Baud_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Port1Baud.SelectedIndexChanged
        ' The selected text, such as "115.2K Baud -0.79% Timing Error (Default)", goes through
        ' BaudTextToChipValue, and the result is cast to Integer before it is passed on.
        ChangeBaudRate(NCDComponent1, 1, CInt(NCDLib.Enterprise.Setup.Change.BaudTextToChipValue(CStr(Port1Baud.SelectedItem))))
    End Sub

    Private Sub Port2Baud_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Port2Baud.SelectedIndexChanged
        ChangeBaudRate(NCDComponent1, 2, CInt(NCDLib.Enterprise.Setup.Change.BaudTextToChipValue(CStr(Port2Baud.SelectedItem))))
    End Sub

    Private Sub Port2Interface_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Port2Interface.SelectedIndexChanged
        ' The port 2 baud list is rebuilt for the new interface before UIRules runs.
        AddBaudRatesPort2(Port2Interface.SelectedIndex)
        UIRules()
    End Sub

    Sub ChangeBaudRate(ByRef ncdObj As NCDEnterprise.NCDController, ByVal Port As Int32, Rate As Integer)
        ' Writes the port number and the chip value to the debug output, with four spaces between
        ' them.
        Debug.Print(Port.ToString & "    " & Rate.ToString)

    End Sub
    Sub AddBaudRatesPort2(SelectedInterface As Integer)
        ' The list is cleared first so entries from the last interface don't pile up. An index
        ' outside 0 to 5 leaves the list empty with nothing selected.
        Port2Baud.Items.Clear()
        Select Case SelectedInterface
            Case 0
                Port2Baud.Items.Add("115.2K Baud -0.79% Timing Error (Default)")
                ' Setting SelectedIndex raises Port2Baud_SelectedIndexChanged, so each rebuild
                ' also calls ChangeBaudRate with the default rate.
                Port2Baud.SelectedIndex = 0
            Case 1
                Port2Baud.Items.Add("115.2K Baud -0.79% Timing Error (Default)")
                Port2Baud.SelectedIndex = 0
            Case 2
                Port2Baud.Items.Add("9600 Baud -0.08% Timing Error")
                Port2Baud.Items.Add("19.2K Baud +0.16% Timing Error")
                Port2Baud.Items.Add("38.4K Baud +0.16% Timing Error")
                Port2Baud.Items.Add("57.6K Baud -0.79% Timing Error")
                Port2Baud.Items.Add("115.2K Baud -0.79% Timing Error (Default)")
                Port2Baud.Items.Add("230.4K Baud +2.12% Timing Error")
                ' Index 4 is the 115.2K default. For interface 3, for example, there are six
                ' entries and the fifth is selected.
                Port2Baud.SelectedIndex = 4
            Case 3
                Port2Baud.Items.Add("9600 Baud -0.08% Timing Error")
                Port2Baud.Items.Add("19.2K Baud +0.16% Timing Error")
                Port2Baud.Items.Add("38.4K Baud +0.16% Timing Error")
                Port2Baud.Items.Add("57.6K Baud -0.79% Timing Error")
                Port2Baud.Items.Add("115.2K Baud -0.79% Timing Error (Default)")
                Port2Baud.Items.Add("230.4K Baud +2.12% Timing Error")
                Port2Baud.SelectedIndex = 4
            Case 4
                Port2Baud.Items.Add("9600 Baud -0.08% Timing Error")
                Port2Baud.Items.Add("19.2K Baud +0.16% Timing Error")
                Port2Baud.Items.Add("38.4K Baud +0.16% Timing Error")
                Port2Baud.Items.Add("57.6K Baud -0.79% Timing Error")
                Port2Baud.Items.Add("115.2K Baud -0.79% Timing Error (Default)")
                Port2Baud.Items.Add("230.4K Baud +2.12% Timing Error")
                ' Only interface 4 gets these eight extra rates, giving fourteen entries. Index 4
                ' still selects 115.2K.
                Port2Baud.Items.Add("250,000 Baud 0.00% Timing Error (USB Only)")
                Port2Baud.Items.Add("266,660 Baud 0.00% Timing Error (USB Only)")
                Port2Baud.Items.Add("285,710 Baud 0.00% Timing Error (USB Only)")
                Port2Baud.Items.Add("307,700 Baud 0.00% Timing Error (USB Only)")
                Port2Baud.Items.Add("333,330 Baud 0.00% Timing Error (USB Only)")
                Port2Baud.Items.Add("363,620 Baud 0.00% Timing Error (USB Only)")
                Port2Baud.Items.Add("400,000 Baud 0.00% Timing Error (USB Only)")
                Port2Baud.Items.Add("500,000 Baud 0.00% Timing Error (USB Only)")
                Port2Baud.Items.Add("571,410 Baud 0.00% Timing Error (USB Only)")
                Port2Baud.Items.Add("666,660 Baud 0.00% Timing Error (USB Only)")
                Port2Baud.Items.Add("800,000 Baud 0.00% Timing Error (USB Only)")
                Port2Baud.Items.Add("1,000,000 Baud 0.00% Timing Error (USB Only)")
                Port2Baud.SelectedIndex = 4
            Case 5
                Port2Baud.Items.Add("115.2K Baud -0.79% Timing Error (Default)")
                Port2Baud.SelectedIndex = 0
        End Select
    End Sub

    Public Sub Com2_CheckedChanged(sender As Object, e As EventArgs) Handles Com2.CheckedChanged
        UIRules()
    End Sub


    Private Sub Encryption_CheckedChanged(sender As Object, e As EventArgs) Handles Encryption.CheckedChanged
        'enable or disable the key if encryption is selected or not
        If Encryption.Checked = True Then
            EncryptionKey.Visible = True
            EncryptionLabel.Visible = True
            ' Both branches call the key handler, so toggling the checkbox reruns UIRules and sets
            ' EncryptionChanged even if the key text did not change.
            EncryptionKey_TextChanged(sender, e)
        Else
            EncryptionKey.Visible = False
            EncryptionLabel.Visible = False
            EncryptionKey_TextChanged(sender, e)
        End If

    End Sub

    Private Sub Read_Click(sender As Object, e As EventArgs) Handles Read.Click
        ' The button stays disabled until both ReadSettings and RefreshMux have returned.
        Read.Enabled = False

        ReadSettings()
        RefreshMux()

        Read.Enabled = True
    End Sub

    Public Sub EncryptionKey_TextChanged(sender As Object, e As EventArgs) Handles EncryptionKey.TextChanged
        UIRules()
        ' Set on every key edit, and also on every toggle of the Encryption checkbox through the
        ' call above.
        EncryptionChanged = True
    End Sub

    Private Sub WirelessTarget_SelectedIndexChanged(sender As Object, e As EventArgs) Handles WirelessTarget.SelectedIndexChanged
        ' Skips UIRules while formloading is True; Load sets it to False at its start.
        If formloading = True Then Exit Sub
        UIRules()
    End Sub

End Class
