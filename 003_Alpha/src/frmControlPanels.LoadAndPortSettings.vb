' Handles the control panel form's load and close events, and wires its port, encryption and
' wireless controls to shared helpers. On load it reads settings and then runs UIRules, RefreshMux
' and CheckMode in that order. Choosing a port 2 interface rebuilds that port's baud list. Each
' baud selection is turned into a chip value and passed to ChangeBaudRate, which writes the port
' and value to debug output. Checkbox and text changes all lead back to UIRules, and encryption
' changes also set EncryptionChanged.
Option Strict On
Option Explicit On

Imports System.IO.Ports
Imports Microsoft.Win32

Partial Public Class frmControlPanels
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ReadSettings runs before readAlready is set and before UIRules, RefreshMux and CheckMode, so
    ''' those later steps see the values just read.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        formloading = False
        NCDLib.Enterprise.Setup.ConfigurationMode(NCDComponent1, 0)
        ReadSettings()
        readAlready = True
        UIRules()
        RefreshMux()
        CheckMode()
    End Sub

    ''' <summary>
    ''' Makes the same ConfigurationMode call with 0 as the load handler when the form closes.
    ''' </summary>
    Private Sub MainForm_unload(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        NCDLib.Enterprise.Setup.ConfigurationMode(NCDComponent1, 0)
    End Sub
    ''' <summary>
    ''' The selected item's text is converted by BaudTextToChipValue and then cast to an integer
    ''' before being passed on with port number 1.
    ''' </summary>
    Private Sub Port1Baud_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port1Baud.SelectedIndexChanged
        ChangeBaudRate(NCDComponent1, 1, CInt(NCDLib.Enterprise.Setup.Change.BaudTextToChipValue(CStr(Port1Baud.SelectedItem))))
    End Sub

    Private Sub Port2Baud_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port2Baud.SelectedIndexChanged
        ChangeBaudRate(NCDComponent1, 2, CInt(NCDLib.Enterprise.Setup.Change.BaudTextToChipValue(CStr(Port2Baud.SelectedItem))))
    End Sub
    Private Sub Port2Interface_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port2Interface.SelectedIndexChanged
        AddBaudRatesPort2(Port2Interface.SelectedIndex)
        UIRules()
    End Sub
    ''' <summary>
    ''' Only writes the port number and rate to the debug output, separated by four spaces, for
    ''' example "2    " followed by the chip value.
    ''' </summary>
    Public Sub ChangeBaudRate(ByRef ncdObj As NCDEnterprise.NCDController, ByVal Port As Integer, ByVal Rate As Integer)
        Debug.Print(Port.ToString & "    " & Rate.ToString)
    End Sub


    ''' <summary>
    ''' Clears the list first so entries from an earlier interface never remain. Setting
    ''' SelectedIndex raises Port2Baud_SelectedIndexChanged, which sends the chosen rate on. An
    ''' index outside 0 to 5, such as -1, matches no case and leaves the list empty with nothing
    ''' selected.
    ''' </summary>
    Public Sub AddBaudRatesPort2(ByVal SelectedInterface As Integer)
        Port2Baud.Items.Clear()
        Select Case SelectedInterface
            Case 0 'rs232
                Port2Baud.Items.Add("115.2K Baud -0.79% Timing Error (Default)")
                Port2Baud.SelectedIndex = 0
            Case 1 'rs485
                Port2Baud.Items.Add("115.2K Baud -0.79% Timing Error (Default)")
                Port2Baud.SelectedIndex = 0
            Case 2 'rs422
                Port2Baud.Items.Add("9600 Baud -0.08% Timing Error")
                Port2Baud.Items.Add("19.2K Baud +0.16% Timing Error")
                Port2Baud.Items.Add("38.4K Baud +0.16% Timing Error")
                Port2Baud.Items.Add("57.6K Baud -0.79% Timing Error")
                Port2Baud.Items.Add("115.2K Baud -0.79% Timing Error (Default)")
                Port2Baud.Items.Add("230.4K Baud +2.12% Timing Error")
                ' Index 4 is the fifth entry added, the 115.2K default, so RS422 starts on the
                ' same rate as the single-entry interfaces.
                Port2Baud.SelectedIndex = 4
            Case 3 'rs422 Z
                Port2Baud.Items.Add("9600 Baud -0.08% Timing Error")
                Port2Baud.Items.Add("19.2K Baud +0.16% Timing Error")
                Port2Baud.Items.Add("38.4K Baud +0.16% Timing Error")
                Port2Baud.Items.Add("57.6K Baud -0.79% Timing Error")
                Port2Baud.Items.Add("115.2K Baud -0.79% Timing Error (Default)")
                Port2Baud.Items.Add("230.4K Baud +2.12% Timing Error")
                Port2Baud.SelectedIndex = 4
            Case 4 'USB
                Port2Baud.Items.Add("9600 Baud -0.08% Timing Error")
                Port2Baud.Items.Add("19.2K Baud +0.16% Timing Error")
                Port2Baud.Items.Add("38.4K Baud +0.16% Timing Error")
                Port2Baud.Items.Add("57.6K Baud -0.79% Timing Error")
                Port2Baud.Items.Add("115.2K Baud -0.79% Timing Error (Default)")
                Port2Baud.Items.Add("230.4K Baud +2.12% Timing Error")
                ' Only the USB case adds these higher rates, so the list holds 18 entries here and
                ' 6 for the RS422 cases.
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
            Case 5 'TTL
                Port2Baud.Items.Add("115.2K Baud -0.79% Timing Error (Default)")
                Port2Baud.SelectedIndex = 0
        End Select
    End Sub
    Public Sub Com2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Com2.CheckedChanged
        UIRules()
    End Sub
    ''' <summary>
    ''' Both branches call EncryptionKey_TextChanged, so unchecking as well as checking reruns
    ''' UIRules and sets EncryptionChanged.
    ''' </summary>
    Private Sub Encryption_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Encryption.CheckedChanged
        If Encryption.Checked Then
            EncryptionKey.Visible = True
            EncryptionLabel.Visible = True
            Call EncryptionKey_TextChanged(sender, e)
        Else
            EncryptionKey.Visible = False
            EncryptionLabel.Visible = False
            Call EncryptionKey_TextChanged(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' The button stays disabled while ReadSettings and RefreshMux run, and is enabled again only
    ''' after both return.
    ''' </summary>
    Private Sub Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read.Click
        Read.Enabled = False
        ReadSettings()
        RefreshMux()
        Read.Enabled = True
    End Sub
    ''' <summary>
    ''' Any edit to the key, or any toggle of the Encryption checkbox, marks the encryption settings
    ''' as changed.
    ''' </summary>
    Public Sub EncryptionKey_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EncryptionKey.TextChanged
        UIRules()
        EncryptionChanged = True
    End Sub

    Private Sub WirelessTarget_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WirelessTarget.SelectedIndexChanged
        ' Returns early while formloading is True. The load handler sets it to False, and nothing
        ' in this file sets it to True.
        If formloading = True Then Exit Sub
        UIRules()
    End Sub
End Class
