' Cycles through a bank of relay status labels, flipping one label between "On" and "Off" on each
' Timer1 tick. The tick handler first calls AdvanceRelayCounter, which moves the shared
' RelayCounter field up by one and wraps it back to 1 once it passes the relay count chosen
' through the Relay1 to Relay32 controls. The handler then toggles only the RelayStatus label
' whose number equals the new counter value and calls RefreshUI after that change. The counter
' must be advanced before the label is chosen, so each tick acts on the next relay in the
' sequence.
Partial Public Class frmI2CRelayControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick changes at most one label. If the label for the current counter value is hidden,
    ''' nothing is toggled and RefreshUI is not called, but the counter has still moved, so that
    ''' slot uses up a tick with no visible change.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        AdvanceRelayCounter()

        ' With Relay4 checked the counter runs 1, 2, 3, 4, 1, and so on. Only the blocks for
        ' labels 1 to 4 can then match; each block below is tested on every tick, but at most one
        ' matches.
        If RelayCounter = 1 Then
            If RelayStatus1.Visible = True Then
                ' Any text other than exactly "On", including an empty label, becomes "On". A
                ' label in an unexpected state is therefore switched on by its first toggle.
                If RelayStatus1.Text = "On" Then RelayStatus1.Text = "Off" Else RelayStatus1.Text = "On"
                ' Runs only when a label actually changed, so ticks that land on hidden labels
                ' cause no refresh.
                RefreshUI()
            End If
        End If

        If RelayCounter = 2 Then
            If RelayStatus2.Visible = True Then
                If RelayStatus2.Text = "On" Then RelayStatus2.Text = "Off" Else RelayStatus2.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 3 Then
            If RelayStatus3.Visible = True Then
                If RelayStatus3.Text = "On" Then RelayStatus3.Text = "Off" Else RelayStatus3.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 4 Then
            If RelayStatus4.Visible = True Then
                If RelayStatus4.Text = "On" Then RelayStatus4.Text = "Off" Else RelayStatus4.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 5 Then
            If RelayStatus5.Visible = True Then
                If RelayStatus5.Text = "On" Then RelayStatus5.Text = "Off" Else RelayStatus5.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 6 Then
            If RelayStatus6.Visible = True Then
                If RelayStatus6.Text = "On" Then RelayStatus6.Text = "Off" Else RelayStatus6.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 7 Then
            If RelayStatus7.Visible = True Then
                If RelayStatus7.Text = "On" Then RelayStatus7.Text = "Off" Else RelayStatus7.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 8 Then
            If RelayStatus8.Visible = True Then
                If RelayStatus8.Text = "On" Then RelayStatus8.Text = "Off" Else RelayStatus8.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 9 Then
            If RelayStatus9.Visible = True Then
                If RelayStatus9.Text = "On" Then RelayStatus9.Text = "Off" Else RelayStatus9.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 10 Then
            If RelayStatus10.Visible = True Then
                If RelayStatus10.Text = "On" Then RelayStatus10.Text = "Off" Else RelayStatus10.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 11 Then
            If RelayStatus11.Visible = True Then
                If RelayStatus11.Text = "On" Then RelayStatus11.Text = "Off" Else RelayStatus11.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 12 Then
            If RelayStatus12.Visible = True Then
                If RelayStatus12.Text = "On" Then RelayStatus12.Text = "Off" Else RelayStatus12.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 13 Then
            If RelayStatus13.Visible = True Then
                If RelayStatus13.Text = "On" Then RelayStatus13.Text = "Off" Else RelayStatus13.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 14 Then
            If RelayStatus14.Visible = True Then
                If RelayStatus14.Text = "On" Then RelayStatus14.Text = "Off" Else RelayStatus14.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 15 Then
            If RelayStatus15.Visible = True Then
                If RelayStatus15.Text = "On" Then RelayStatus15.Text = "Off" Else RelayStatus15.Text = "On"
                RefreshUI()
            End If
        End If

        ' Counter values from 16 upward occur only when Relay16, Relay24 or Relay32 is the
        ' selected maximum.
        If RelayCounter = 16 Then
            If RelayStatus16.Visible = True Then
                If RelayStatus16.Text = "On" Then RelayStatus16.Text = "Off" Else RelayStatus16.Text = "On"
                RefreshUI()
            End If
        End If

        ' From here on the counter can reach these values only when the maximum is 24 or 32.
        If RelayCounter = 17 Then
            If RelayStatus17.Visible = True Then
                If RelayStatus17.Text = "On" Then RelayStatus17.Text = "Off" Else RelayStatus17.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 18 Then
            If RelayStatus18.Visible = True Then
                If RelayStatus18.Text = "On" Then RelayStatus18.Text = "Off" Else RelayStatus18.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 19 Then
            If RelayStatus19.Visible = True Then
                If RelayStatus19.Text = "On" Then RelayStatus19.Text = "Off" Else RelayStatus19.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 20 Then
            If RelayStatus20.Visible = True Then
                If RelayStatus20.Text = "On" Then RelayStatus20.Text = "Off" Else RelayStatus20.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 21 Then
            If RelayStatus21.Visible = True Then
                If RelayStatus21.Text = "On" Then RelayStatus21.Text = "Off" Else RelayStatus21.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 22 Then
            If RelayStatus22.Visible = True Then
                If RelayStatus22.Text = "On" Then RelayStatus22.Text = "Off" Else RelayStatus22.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 23 Then
            If RelayStatus23.Visible = True Then
                If RelayStatus23.Text = "On" Then RelayStatus23.Text = "Off" Else RelayStatus23.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 24 Then
            If RelayStatus24.Visible = True Then
                If RelayStatus24.Text = "On" Then RelayStatus24.Text = "Off" Else RelayStatus24.Text = "On"
                RefreshUI()
            End If
        End If

        ' Values 25 to 32 occur only when Relay32 is the last checked option, because every other
        ' choice wraps the counter at 24 or below.
        If RelayCounter = 25 Then
            If RelayStatus25.Visible = True Then
                If RelayStatus25.Text = "On" Then RelayStatus25.Text = "Off" Else RelayStatus25.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 26 Then
            If RelayStatus26.Visible = True Then
                If RelayStatus26.Text = "On" Then RelayStatus26.Text = "Off" Else RelayStatus26.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 27 Then
            If RelayStatus27.Visible = True Then
                If RelayStatus27.Text = "On" Then RelayStatus27.Text = "Off" Else RelayStatus27.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 28 Then
            If RelayStatus28.Visible = True Then
                If RelayStatus28.Text = "On" Then RelayStatus28.Text = "Off" Else RelayStatus28.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 29 Then
            If RelayStatus29.Visible = True Then
                If RelayStatus29.Text = "On" Then RelayStatus29.Text = "Off" Else RelayStatus29.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 30 Then
            If RelayStatus30.Visible = True Then
                If RelayStatus30.Text = "On" Then RelayStatus30.Text = "Off" Else RelayStatus30.Text = "On"
                RefreshUI()
            End If
        End If

        If RelayCounter = 31 Then
            If RelayStatus31.Visible = True Then
                If RelayStatus31.Text = "On" Then RelayStatus31.Text = "Off" Else RelayStatus31.Text = "On"
                RefreshUI()
            End If
        End If

        ' This is the final case. AdvanceRelayCounter never yields a value above 32, so the
        ' counter cannot pass beyond these blocks.
        If RelayCounter = 32 Then
            If RelayStatus32.Visible = True Then
                If RelayStatus32.Text = "On" Then RelayStatus32.Text = "Off" Else RelayStatus32.Text = "On"
                RefreshUI()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the upper bound on every call from the current control states. A change to the
    ''' selected relay count therefore takes effect on the very next tick without any reset.
    ''' </summary>
    Public Sub AdvanceRelayCounter()
        ' If none of the count controls is checked, the maximum stays at 1 and every tick lands on
        ' relay 1, which then simply toggles back and forth.
        Dim MaximumRelay As Integer = 1

        ' The checks run in ascending order and each one overwrites the last, so the highest
        ' checked option wins. For example, if Relay8 and Relay24 were both checked, the maximum
        ' would be 24.
        If Relay1.Checked = True Then MaximumRelay = 1
        If Relay2.Checked = True Then MaximumRelay = 2
        If Relay4.Checked = True Then MaximumRelay = 4
        If Relay8.Checked = True Then MaximumRelay = 8
        If Relay16.Checked = True Then MaximumRelay = 16
        If Relay24.Checked = True Then MaximumRelay = 24
        If Relay32.Checked = True Then MaximumRelay = 32

        ' Wraps to 1, never to 0, so the counter stays in the range 1 to the maximum. With a
        ' maximum of 4 and a counter of 4, the counter becomes 5, which exceeds 4, so it resets to
        ' 1. If the maximum is lowered while the counter sits above it, the next call also resets
        ' to 1. For example, a counter of 20 with a new maximum of 8 becomes 21 and then 1.
        RelayCounter = RelayCounter + 1
        If RelayCounter > MaximumRelay Then RelayCounter = 1
    End Sub
End Class
