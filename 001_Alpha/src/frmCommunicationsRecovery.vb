''' <summary>
''' Reconfigures a device on the shared NCDController by reopening its port at 9600 baud and sending
''' a fixed series of byte writes through NCDLib.WriteBytesSafe. Each button handler saves the
''' current baud rate, disables its button, shows the progress bar and reopens the port at 9600. It
''' then sends its writes in order, stepping the bar, and finally hides the bar, reopens the port at
''' the saved rate and re-enables its button. Both handlers start with the same ten writes and
''' differ in the frames that follow.
''' </summary>
Public Class frmCommunicationsRecovery

    ''' <summary>
    ''' Both handlers read this on their first line, so it must be assigned before either button is
    ''' clicked.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController

    Private Sub RecoverModemSettings_Click(sender As Object, e As EventArgs) Handles RecoverModemSettings.Click

        ' Saved so the port can be reopened at its earlier rate; for example, a port at 115200 is
        ' switched to 9600 for the writes and back to 115200 at the end.
        Dim OldBaud As Integer = NCDComponent1.BaudRate
        ' Keeps a second click from starting an overlapping sequence while this one runs.
        RecoverModemSettings.Enabled = False

        Const ATTimeout As Integer = 1000
        Const UnlockOK As Boolean = True

        Progress.Visible = True

        ' The rate is changed between a close and an open, so it applies to a freshly opened port.
        NCDComponent1.ClosePort()
        NCDComponent1.BaudRate = 9600
        NCDComponent1.OpenPort()


        ' The bar steps from 0 through 10 before jumping to Maximum, so Maximum must be at least
        ' 10; a ProgressBar throws if Value exceeds it.
        Dim CurrT = Progress.Maximum

        Progress.Value = 0
        ' The three plus characters go first and get 3000 rather than ATTimeout; every later write
        ' uses ATTimeout.
        NCDLib.WriteBytesSafe(NCDComponent1, 0, 3000, {Asc("+"), Asc("+"), Asc("+")})
        Progress.Value = 1
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {65, 84, 65, 80, 48, 49, 13})
        Progress.Value = 2
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {65, 84, 87, 82, 13})
        Progress.Value = 3
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {65, 84, 65, 67, 13})
        Progress.Value = 4
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {65, 84, 67, 78, 13})
        Progress.Value = 5
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H5, &H9, &HED, &H45, &H45, &H1, &H7E})
        Progress.Value = 6
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H4, &H9, &H5C, &H57, &H52, &HF1})
        Progress.Value = 7
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H4, &H9, &H5D, &H41, &H43, &H15})
        Progress.Value = 8
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H14, &H9, &HED, &H4B, &H59, &H55, &HAA, &H55, &HAA, &H55, &HAA, &H55, &HAA, &H55, &HAA, &H55, &HAA, &H55, &HAA, &H55, &HAA, &H6D})
        Progress.Value = 9
        ' From here on, this handler differs from the sensor one: one distinct frame, then the
        ' same pair of frames sent at 36 and 38.
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H5, &H9, &HED, &H42, &H44, &H7, &H7C})
        Progress.Value = 10
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H4, &H9, &H5C, &H57, &H52, &HF1})
        Progress.Value = CurrT
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H4, &H9, &H5D, &H41, &H43, &H15})

        Progress.Visible = False

        ' Reached only if every write above returns without throwing; otherwise the port stays at
        ' 9600 and the button stays disabled.
        NCDComponent1.ClosePort()
        NCDComponent1.BaudRate = OldBaud
        NCDComponent1.OpenPort()
        RecoverModemSettings.Enabled = True
    End Sub

    Private Sub RecoverSensorCom_Click(sender As Object, e As EventArgs) Handles RecoverSensorCom.Click
        Dim OldBaud As Integer = NCDComponent1.BaudRate
        RecoverSensorCom.Enabled = False

        Const ATTimeout As Integer = 1000
        Const UnlockOK As Boolean = True

        Progress.Visible = True

        NCDComponent1.ClosePort()
        NCDComponent1.BaudRate = 9600
        NCDComponent1.OpenPort()


        ' Values run from 0 through 13 before the jump, so this handler needs a Maximum of at
        ' least 13.
        Dim CurrT = Progress.Maximum

        Progress.Value = 0
        NCDLib.WriteBytesSafe(NCDComponent1, 0, 3000, {Asc("+"), Asc("+"), Asc("+")})
        Progress.Value = 1
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {65, 84, 65, 80, 48, 49, 13})
        Progress.Value = 2
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {65, 84, 87, 82, 13})
        Progress.Value = 3
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {65, 84, 65, 67, 13})
        Progress.Value = 4
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {65, 84, 67, 78, 13})
        Progress.Value = 5
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H5, &H9, &HED, &H45, &H45, &H1, &H7E})
        Progress.Value = 6
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H4, &H9, &H5C, &H57, &H52, &HF1})
        Progress.Value = 7
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H4, &H9, &H5D, &H41, &H43, &H15})
        Progress.Value = 8
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H14, &H9, &HED, &H4B, &H59, &H55, &HAA, &H55, &HAA, &H55, &HAA, &H55, &HAA, &H55, &HAA, &H55, &HAA, &H55, &HAA, &H55, &HAA, &H6D})
        Progress.Value = 9
        ' After the shared writes come the repeated pair, two frames of this handler's own, and
        ' then the pair once more.
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H4, &H9, &H5C, &H57, &H52, &HF1})
        Progress.Value = 10
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H4, &H9, &H5D, &H41, &H43, &H15})
        Progress.Value = 11
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H4, &H8, &H5B, &H41, &H46, &H15})
        Progress.Value = 12
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H5, &H9, &HED, &H53, &H4D, &H1, &H68})
        Progress.Value = 13
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H4, &H9, &H5C, &H57, &H52, &HF1})
        Progress.Value = CurrT
        NCDLib.WriteBytesSafe(NCDComponent1, 0, ATTimeout, {&H7E, &H0, &H4, &H9, &H5D, &H41, &H43, &H15})

        Progress.Visible = False

        NCDComponent1.ClosePort()
        NCDComponent1.BaudRate = OldBaud
        NCDComponent1.OpenPort()
        RecoverSensorCom.Enabled = True
    End Sub
End Class
