Imports NCDEnterprise
Imports NCDLib

Partial Public Class frmProXREnterprise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns relay 2 on in the bank chosen by Port and Bank, with the current GroupSize as the last
    ''' argument, and hands the returned byte array to RefreshUI. The handlers for relays 3 to 16
    ''' make the same call with only the relay literal changed.
    ''' </summary>
    Private Sub On2_Click(sender As Object, e As EventArgs) Handles On2.Click
        ' Convert.ToByte on the Decimal from a NumericUpDown rounds to the nearest whole number
        ' and throws OverflowException outside 0 to 255. The Minimum and Maximum of Port, Bank and
        ' GroupSize must therefore stay inside that range, or a click throws. The values are read
        ' when the button is clicked, so changing them only affects later clicks. The relay number
        ' is the literal in each handler and must match the button name.
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 2, Convert.ToByte(GroupSize.Value))
        ' RefreshUI runs only after TurnOnRelay has returned. If that call or one of the
        ' conversions throws, RefreshUI is skipped and the panel keeps whatever it showed before.
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Relay 3. Convert.ToByte rounds a midpoint to the even neighbour, so a Bank of 2.5 is sent as
    ''' 2 and 3.5 as 4. Whole-number values pass through unchanged.
    ''' </summary>
    Private Sub On3_Click(sender As Object, e As EventArgs) Handles On3.Click
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 3, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Relay 4. Port, bank, relay and group size all go in as small whole numbers, so swapping two
    ''' of them would still compile. The order here matches every other TurnOnRelay and PulseRelay
    ''' call in this class.
    ''' </summary>
    Private Sub On4_Click(sender As Object, e As EventArgs) Handles On4.Click
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 4, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Relay 5. The arguments are evaluated left to right before the call. An out-of-range Port
    ''' therefore throws before Bank or GroupSize is read, and TurnOnRelay is never called.
    ''' </summary>
    Private Sub On5_Click(sender As Object, e As EventArgs) Handles On5.Click
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 5, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Relay 6. GroupSize goes out exactly as read, including 0, the value for which
    ''' GroupSize_ValueChanged hides every marker.
    ''' </summary>
    Private Sub On6_Click(sender As Object, e As EventArgs) Handles On6.Click
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 6, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Relay 7. The handler does not check the relay number against GroupSize or the markers. Both
    ''' go to TurnOnRelay as separate arguments.
    ''' </summary>
    Private Sub On7_Click(sender As Object, e As EventArgs) Handles On7.Click
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 7, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Relay 8. Each click sends one command, and two clicks send it twice. No record of what was
    ''' last sent is kept here.
    ''' </summary>
    Private Sub On8_Click(sender As Object, e As EventArgs) Handles On8.Click
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 8, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Relay 9. The reply array is held in a local that goes out of scope when the handler ends.
    ''' Only RefreshUI sees it.
    ''' </summary>
    Private Sub On9_Click(sender As Object, e As EventArgs) Handles On9.Click
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 9, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Relay 10. The relay number is passed as written, while the three control values each go
    ''' through Convert.ToByte.
    ''' </summary>
    Private Sub On10_Click(sender As Object, e As EventArgs) Handles On10.Click
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 10, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Relay 11. The handler waits for TurnOnRelay to return its array before RefreshUI is called.
    ''' </summary>
    Private Sub On11_Click(sender As Object, e As EventArgs) Handles On11.Click
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 11, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Relay 12, sent with the Port, Bank and GroupSize values read at this click.
    ''' </summary>
    Private Sub On12_Click(sender As Object, e As EventArgs) Handles On12.Click
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 12, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub On13_Click(sender As Object, e As EventArgs) Handles On13.Click
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 13, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub On14_Click(sender As Object, e As EventArgs) Handles On14.Click
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 14, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub On15_Click(sender As Object, e As EventArgs) Handles On15.Click
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 15, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub On16_Click(sender As Object, e As EventArgs) Handles On16.Click
        ' Relay 16 is the highest relay literal used by any On or Pulse handler here.
        Dim results() As Byte = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 16, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Sends one bank-wide command for the chosen port and bank and passes its reply to RefreshUI.
    ''' This is the same two-step shape as the relay handlers.
    ''' </summary>
    Private Sub AllOff_Click(sender As Object, e As EventArgs) Handles AllOff.Click
        ' Bank-wide commands send only port and bank. GroupSize has no effect on AllOff, AllOn,
        ' Invert, Reverse, the rotations, Randomize or ReadStatus.
        Dim results() As Byte = Enterprise.ProXR.AllOff(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value))
        ' As with the relay handlers, an exception from AllOff or from a conversion leaves
        ' RefreshUI uncalled.
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Uses the same port and bank inputs as AllOff. Only the ProXR method differs, and the reply
    ''' goes to RefreshUI.
    ''' </summary>
    Private Sub AllOn_Click(sender As Object, e As EventArgs) Handles AllOn.Click
        Dim results() As Byte = Enterprise.ProXR.AllOn(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Invert takes no relay number, so which relays change is not chosen here. The reply array is
    ''' passed on as it is.
    ''' </summary>
    Private Sub Invert_Click(sender As Object, e As EventArgs) Handles Invert.Click
        Dim results() As Byte = Enterprise.ProXR.Invert(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Reverse and Reverse_8 take identical arguments, so swapping the calls between the two
    ''' buttons would still compile. The method name alone picks the command.
    ''' </summary>
    Private Sub Reverse_Click(sender As Object, e As EventArgs) Handles Reverse.Click
        Dim results() As Byte = Enterprise.ProXR.Reverse(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' The direction is set by which ProXR method is called, not by any argument. RotateLeft and
    ''' RotateRight receive the same port and bank.
    ''' </summary>
    Private Sub RotateLeft_Click(sender As Object, e As EventArgs) Handles RotateLeft.Click
        Dim results() As Byte = Enterprise.ProXR.RotateLeft(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Each click issues exactly one RotateRight call and passes exactly one reply to RefreshUI.
    ''' </summary>
    Private Sub RotateRight_Click(sender As Object, e As EventArgs) Handles RotateRight.Click
        Dim results() As Byte = Enterprise.ProXR.RotateRight(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' The _8 variants call their own ProXR methods, separate from Reverse, RotateLeft and
    ''' RotateRight, but take the same port and bank arguments.
    ''' </summary>
    Private Sub Reverse_8_Click(sender As Object, e As EventArgs) Handles Reverse_8.Click
        ' The reply from Reverse_8 is handled the same way as Reverse's: it goes straight into
        ' RefreshUI.
        Dim results() As Byte = Enterprise.ProXR.Reverse_8(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' The button is named Rotate_Left_8 while the method is RotateLeft_8. Both spellings must stay
    ''' as they are for the Handles clause and the call to resolve.
    ''' </summary>
    Private Sub Rotate_Left_8_Click(sender As Object, e As EventArgs) Handles Rotate_Left_8.Click
        Dim results() As Byte = Enterprise.ProXR.RotateLeft_8(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Calls RotateRight_8 with the same port and bank as Rotate_Left_8. The two _8 rotations
    ''' differ only in which ProXR method runs.
    ''' </summary>
    Private Sub Rotate_Right_8_Click(sender As Object, e As EventArgs) Handles Rotate_Right_8.Click
        Dim results() As Byte = Enterprise.ProXR.RotateRight_8(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value))
        RefreshUI(results)
    End Sub

    Private Sub Status_Click(sender As Object, e As EventArgs) Handles Status.Click
        ' The controller is assigned before ShowDialog so the dialog already has it when it loads.
        ' ShowDialog is modal, so this panel takes no clicks until the dialog closes.
        Dim relayStatusForm As New frmRelayStatusMap
        relayStatusForm.NCDComponent1 = NCDComponent1
        relayStatusForm.ShowDialog()
        ' A form closed after ShowDialog is hidden rather than disposed, so Dispose releases it
        ' here. The next click builds a new frmRelayStatusMap, and nothing from this instance
        ' carries over.
        relayStatusForm.Dispose()
    End Sub


    ''' <summary>
    ''' Follows the same create, assign, show, dispose order as Status. The controller must be set
    ''' before ShowDialog so frmRelayTimers has it from the moment it loads.
    ''' </summary>
    Private Sub Timers_Click(sender As Object, e As EventArgs) Handles Timers.Click
        Dim timerControl As New frmRelayTimers
        timerControl.NCDComponent1 = NCDComponent1
        timerControl.ShowDialog()
        ' Without this Dispose, each click would leave a hidden timers form behind. The next click
        ' builds a fresh one.
        timerControl.Dispose()
    End Sub

    ''' <summary>
    ''' Pulse handlers run from relay 1 to 16, and each passes its reply to RefreshUI just as the On
    ''' handlers do.
    ''' </summary>
    Private Sub Pulse1_Click(sender As Object, e As EventArgs) Handles Pulse1.Click
        ' Pulse handlers take the same port, bank and group size as the On handlers, with the
        ' relay number as a literal from 1 to 16.
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 1, Convert.ToByte(GroupSize.Value))
        ' RefreshUI sees only this one reply. Reading the bank again later needs UpdateUI, which
        ' calls ReadStatus and passes that reply on in the same way.
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Pulse2 and On2 differ only in the method called, PulseRelay instead of TurnOnRelay. A relay
    ''' number fixed in one should be fixed in its pair.
    ''' </summary>
    Private Sub Pulse2_Click(sender As Object, e As EventArgs) Handles Pulse2.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 2, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub Pulse3_Click(sender As Object, e As EventArgs) Handles Pulse3.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 3, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub Pulse4_Click(sender As Object, e As EventArgs) Handles Pulse4.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 4, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub Pulse5_Click(sender As Object, e As EventArgs) Handles Pulse5.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 5, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub Pulse6_Click(sender As Object, e As EventArgs) Handles Pulse6.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 6, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub Pulse7_Click(sender As Object, e As EventArgs) Handles Pulse7.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 7, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Relay 8. The group size is converted on each click, so a GroupSize changed between two
    ''' pulses affects only the second.
    ''' </summary>
    Private Sub Pulse8_Click(sender As Object, e As EventArgs) Handles Pulse8.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 8, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub Pulse9_Click(sender As Object, e As EventArgs) Handles Pulse9.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 9, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub Pulse10_Click(sender As Object, e As EventArgs) Handles Pulse10.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 10, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub Pulse11_Click(sender As Object, e As EventArgs) Handles Pulse11.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 11, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub Pulse12_Click(sender As Object, e As EventArgs) Handles Pulse12.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 12, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub Pulse13_Click(sender As Object, e As EventArgs) Handles Pulse13.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 13, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub Pulse14_Click(sender As Object, e As EventArgs) Handles Pulse14.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 14, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    Private Sub Pulse15_Click(sender As Object, e As EventArgs) Handles Pulse15.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 15, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Relay 16, the last Pulse handler. It is paired with On16 like the others.
    ''' </summary>
    Private Sub Pulse16_Click(sender As Object, e As EventArgs) Handles Pulse16.Click
        Dim results() As Byte = Enterprise.ProXR.PulseRelay(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value), 16, Convert.ToByte(GroupSize.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Uses the same create, assign, show, dispose order as the other dialog handlers, here with
    ''' frmMacros.
    ''' </summary>
    Private Sub Macros_Click(sender As Object, e As EventArgs) Handles Macros.Click
        Dim macrosForm As New frmMacros

        macrosForm.NCDComponent1 = NCDComponent1
        macrosForm.ShowDialog()
        ' Disposed once ShowDialog returns, so each click opens a fresh macros dialog.
        macrosForm.Dispose()
    End Sub


    ''' <summary>
    ''' Takes only port and bank. Any relay values chosen by the call are known here only through
    ''' the reply array passed to RefreshUI.
    ''' </summary>
    Private Sub Randomize_Click(sender As Object, e As EventArgs) Handles Randomize.Click
        Dim results() As Byte = Enterprise.ProXR.Randomize(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value))
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' EmergencyControl takes only the controller and one value. Port, Bank and GroupSize are not
    ''' read, so an out-of-range setting in them cannot stop this call.
    ''' </summary>
    Private Sub EmergencyOn_Click(sender As Object, e As EventArgs) Handles EmergencyOn.Click
        ' The reply is kept in a local and never passed to RefreshUI, so the relay display does
        ' not change after this command. The same holds for EmergencyOff, the four refresh buttons
        ' and Powerup. The argument, 255 here and 0 in EmergencyOff, is the only difference
        ' between the two emergency handlers.
        Dim results() As Byte = Enterprise.ProXR.EmergencyControl(NCDComponent1, 255)
    End Sub

    Private Sub EmergencyOff_Click(sender As Object, e As EventArgs) Handles EmergencyOff.Click
        Dim results() As Byte = Enterprise.ProXR.EmergencyControl(NCDComponent1, 0)
    End Sub

    ''' <summary>
    ''' Redraws the group markers for the chosen group size. Every branch from 1 to 15 sets the
    ''' visibility of all eight markers and the location and size of each visible one, so the layout
    ''' does not depend on the previous size. Marker width is 46 × (size + 1) − 6 px; for example,
    ''' size 4 gives 46 × 5 − 6 = 224. Markers start at x = 77 and repeat about every (size + 1) ×
    ''' 46 px; for example, size 3 gives 77, 261, 443, 627. The number shown is 16 ÷ (size + 1)
    ''' rounded down; for example, size 2 gives 5 markers and any size from 8 up gives 1.
    ''' </summary>
    Private Sub GroupSize_ValueChanged(sender As Object, e As EventArgs) Handles GroupSize.ValueChanged
        ' Zero hides every marker but leaves its location and size as they were. Any later value
        ' from 1 to 15 sets both again before showing a marker, so the stale geometry is never
        ' drawn.
        If GroupSize.Value = 0 Then
            ' Only visibility changes in this branch. All eight lines must stay together, or a
            ' marker from the previous layout would stay visible at size 0.
            GroupMarker1.Visible = False
            GroupMarker2.Visible = False
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' Size 1 gives eight markers, each 86 px wide, at x 77, 170, 261, 353, 443, 535, 627 and
        ' 719. The last one ends at 719 + 86 = 805.
        If GroupSize.Value = 1 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            ' Size is written as a Point with width first and height second. Every branch keeps
            ' the height at 10 and the y of Location at 13.
            GroupMarker1.Size = New Point(86, 10)
            GroupMarker2.Visible = True
            GroupMarker2.Location = New Point(170, 13)
            GroupMarker2.Size = New Point(86, 10)
            GroupMarker3.Visible = True
            GroupMarker3.Location = New Point(261, 13)
            GroupMarker3.Size = New Point(86, 10)
            GroupMarker4.Visible = True
            GroupMarker4.Location = New Point(353, 13)
            GroupMarker4.Size = New Point(86, 10)
            GroupMarker5.Visible = True
            GroupMarker5.Location = New Point(443, 13)
            GroupMarker5.Size = New Point(86, 10)
            GroupMarker6.Visible = True
            GroupMarker6.Location = New Point(535, 13)
            GroupMarker6.Size = New Point(86, 10)
            GroupMarker7.Visible = True
            GroupMarker7.Location = New Point(627, 13)
            GroupMarker7.Size = New Point(86, 10)
            GroupMarker8.Visible = True
            GroupMarker8.Location = New Point(719, 13)
            GroupMarker8.Size = New Point(86, 10)
        End If

        ' Size 2 gives five markers, each 132 px wide, at x 77, 215, 353, 490 and 626.
        If GroupSize.Value = 2 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(132, 10)
            GroupMarker2.Visible = True
            GroupMarker2.Location = New Point(215, 13)
            GroupMarker2.Size = New Point(132, 10)
            GroupMarker3.Visible = True
            GroupMarker3.Location = New Point(353, 13)
            GroupMarker3.Size = New Point(132, 10)
            GroupMarker4.Visible = True
            GroupMarker4.Location = New Point(490, 13)
            GroupMarker4.Size = New Point(132, 10)
            GroupMarker5.Visible = True
            GroupMarker5.Location = New Point(626, 13)
            GroupMarker5.Size = New Point(132, 10)
            ' These three lines matter when coming from size 1, where all eight markers were
            ' visible.
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' Size 3 gives four markers, each 178 px wide, at x 77, 261, 443 and 627. The last ends at
        ' 627 + 178 = 805, the same right edge as size 1.
        If GroupSize.Value = 3 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(178, 10)
            GroupMarker2.Visible = True
            GroupMarker2.Location = New Point(261, 13)
            GroupMarker2.Size = New Point(178, 10)
            GroupMarker3.Visible = True
            GroupMarker3.Location = New Point(443, 13)
            GroupMarker3.Size = New Point(178, 10)
            GroupMarker4.Visible = True
            GroupMarker4.Location = New Point(627, 13)
            GroupMarker4.Size = New Point(178, 10)
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' Size 4 gives three markers, each 224 px wide, at x 77, 307 and 535. The last ends at 535
        ' + 224 = 759.
        If GroupSize.Value = 4 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(224, 10)
            GroupMarker2.Visible = True
            GroupMarker2.Location = New Point(307, 13)
            GroupMarker2.Size = New Point(224, 10)
            GroupMarker3.Visible = True
            GroupMarker3.Location = New Point(535, 13)
            GroupMarker3.Size = New Point(224, 10)
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' Size 5 gives two markers, each 270 px wide, at x 77 and 353. The second ends at 353 +
        ' 270 = 623.
        If GroupSize.Value = 5 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(270, 10)
            GroupMarker2.Visible = True
            GroupMarker2.Location = New Point(353, 13)
            GroupMarker2.Size = New Point(270, 10)
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' Size 6 gives two markers, each 316 px wide, at x 77 and 397. The second ends at 713.
        If GroupSize.Value = 6 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(316, 10)
            GroupMarker2.Visible = True
            GroupMarker2.Location = New Point(397, 13)
            GroupMarker2.Size = New Point(316, 10)
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' Size 7 gives two markers, each 362 px wide, at x 77 and 443. The second ends at 443 +
        ' 362 = 805, again the size 1 right edge.
        If GroupSize.Value = 7 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(362, 10)
            GroupMarker2.Visible = True
            GroupMarker2.Location = New Point(443, 13)
            GroupMarker2.Size = New Point(362, 10)
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' From size 8 on, only GroupMarker1 is shown. Its x stays at 77 and its width grows by 46
        ' per step, from 408 at size 8 to 730 at size 15.
        If GroupSize.Value = 8 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(408, 10)
            GroupMarker2.Visible = False
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' Size 9: 46 × 10 − 6 = 454.
        If GroupSize.Value = 9 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(454, 10)
            GroupMarker2.Visible = False
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' Size 10: 46 × 11 − 6 = 500.
        If GroupSize.Value = 10 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(500, 10)
            GroupMarker2.Visible = False
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' Size 11: 46 × 12 − 6 = 546.
        If GroupSize.Value = 11 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(546, 10)
            GroupMarker2.Visible = False
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' Size 12: 46 × 13 − 6 = 592.
        If GroupSize.Value = 12 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(592, 10)
            GroupMarker2.Visible = False
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' Size 13: 46 × 14 − 6 = 638.
        If GroupSize.Value = 13 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(638, 10)
            GroupMarker2.Visible = False
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' Size 14: 46 × 15 − 6 = 684.
        If GroupSize.Value = 14 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(684, 10)
            GroupMarker2.Visible = False
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' 15 is the largest size with a branch. A value above 15, or one with a fractional part,
        ' matches none of these Ifs, so the markers keep the layout left by the previous value.
        If GroupSize.Value = 15 Then
            ' Size 15: 46 × 16 − 6 = 730, so the single marker spans x 77 to 807, the widest
            ' layout of all.
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(730, 10)
            GroupMarker2.Visible = False
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Takes only the controller and a mode number. No control on the form is read, so an
    ''' out-of-range Port or Bank cannot make this handler throw.
    ''' </summary>
    Private Sub Refresh_Click(sender As Object, e As EventArgs) Handles Refresh.Click
        ' Only the mode argument distinguishes the four refresh handlers: Refresh sends 0,
        ' RefreshAll 1, AutoRefreshOff 2 and AutoRefreshOn 3. A change to one of them must keep
        ' all four values distinct and matched to their buttons.
        Dim results() As Byte = Enterprise.ProXR.RelayRefreshing(NCDComponent1, 0)
    End Sub

    ''' <summary>
    ''' Mode 1 is sent with no port or bank, the same as in Refresh.
    ''' </summary>
    Private Sub RefreshAll_Click(sender As Object, e As EventArgs) Handles RefreshAll.Click
        Dim results() As Byte = Enterprise.ProXR.RelayRefreshing(NCDComponent1, 1)
    End Sub

    ''' <summary>
    ''' Calls StoreAsPowerUpDefault with only the controller. No control on the form is read, so the
    ''' current Port and Bank settings are not part of the call.
    ''' </summary>
    Private Sub Powerup_Click(sender As Object, e As EventArgs) Handles Powerup.Click
        ' Takes neither port nor bank, unlike the bank-wide commands.
        Dim results() As Byte = Enterprise.ProXR.StoreAsPowerUpDefault(NCDComponent1)
    End Sub

    Private Sub UpdateUI_Click(sender As Object, e As EventArgs) Handles UpdateUI.Click
        ' Reads the state of the chosen port and bank and passes the reply to RefreshUI, in the
        ' same way as the command handlers above.
        Dim results() As Byte = Enterprise.ProXR.ReadStatus(NCDComponent1, Convert.ToByte(Port.Value), Convert.ToByte(Bank.Value))
        ' After the emergency, refresh and power-up handlers, whose replies go nowhere, a click
        ' here passes a fresh ReadStatus reply for the chosen bank to RefreshUI.
        RefreshUI(results)
    End Sub

    ''' <summary>
    ''' Mode 2 is sent with no port or bank, and the reply is discarded.
    ''' </summary>
    Private Sub AutoRefreshOff_Click(sender As Object, e As EventArgs) Handles AutoRefreshOff.Click
        Dim results() As Byte = Enterprise.ProXR.RelayRefreshing(NCDComponent1, 2)
    End Sub

    ''' <summary>
    ''' Mode 3 is sent with no port or bank, and the reply is discarded.
    ''' </summary>
    Private Sub AutoRefreshOn_Click(sender As Object, e As EventArgs) Handles AutoRefreshOn.Click
        Dim results() As Byte = Enterprise.ProXR.RelayRefreshing(NCDComponent1, 3)
    End Sub

    ''' <summary>
    ''' Uses the same create, assign, show, dispose order as the other dialogs. The controller is
    ''' set before frmCounters is shown.
    ''' </summary>
    Private Sub Counters_Click(sender As Object, e As EventArgs) Handles Counters.Click
        Dim counterConfig As New frmCounters
        counterConfig.NCDComponent1 = NCDComponent1
        counterConfig.ShowDialog()
        ' Disposed once the modal dialog closes. The next click builds a new frmCounters.
        counterConfig.Dispose()
    End Sub

    ''' <summary>
    ''' Opens frmLimiterConfiguration modally, with the controller assigned first as in the other
    ''' dialog handlers.
    ''' </summary>
    Private Sub LimiterConfiguration_Click(sender As Object, e As EventArgs) Handles LimiterConfiguration.Click
        Dim limiterConfig As New frmLimiterConfiguration
        limiterConfig.NCDComponent1 = NCDComponent1
        limiterConfig.ShowDialog()
        ' Disposed once the dialog closes, so no hidden limiter form is left behind between
        ' clicks.
        limiterConfig.Dispose()
    End Sub

End Class
