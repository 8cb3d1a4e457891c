' Sets up and tears down the form. On load it builds arrays and reads memory, then runs the
' configuration lock and mode check, and forces RAW mode for certain values from GetEE(9). Timer1
' starts last. On closing, both timers stop before a fixed byte command goes through
' NCDLib.WriteBytesAPI.
Imports System.Math
Imports System.Threading
Imports NCDEnterprise


Partial Public Class frmKFX
    Inherits System.Windows.Forms.Form

    'Events


    Private Sub frmKFX_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Timer1.Enabled = False
        Changes_Not_Stored_Timer.Enabled = False

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33, 140, 99})

        Exit Sub

    End Sub

    Private Sub frmKFX_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If UsingAPI = True Then Me.Text = Me.Text & " (API Mode)"


        BuildArrays()
        ReadMemory()

        LockConfigurationMode() '  Locks the setup screen on Load-up

        CheckMode()

        ' FormLoading stays set through all the setup calls above it.
        FormLoading = False

        Dim hex_number As Integer = CInt(GetEE(9))
        If hex_number = 10 Or hex_number = 15 Then
            RA.Enabled = False
            API.Enabled = False
            RAW.Checked = True
            TimeSlotInterval.Value = 0
            GroupBox9.Enabled = False

        End If

        If API.Checked = True Or RAW.Checked = True Then

        End If

        RefreshMultipleCommands()

        ' Timer1 starts only after every setup step has finished.
        Timer1.Enabled = True
        Changes_Not_Stored_Timer.Enabled = False
        Label34.Visible = False

    End Sub

End Class
