Imports NCDLib

Partial Public Class frmProXREnterprise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On2 to On16 differ only in the literal relay number, so any change to the call, such as a
    ''' new argument, has to be repeated in all fifteen handlers and matched in the sixteen Pulse
    ''' handlers, which use the same argument order. The Handles clause ties each Sub to its button,
    ''' so renaming a button in the designer also means renaming it here.
    ''' </summary>
    Private Sub On2_Click(sender As Object, e As EventArgs) Handles On2.Click
        ' The relay number is fixed per button, while Port, Bank and GroupSize are read at the
        ' moment of the click. The bytes the library returns go straight to RefreshUI.
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 2, GroupSize.Value)
        ' LocalArray is passed on without any check, so how an empty or absent reply is shown is
        ' decided entirely inside RefreshUI, and each handler that passes its reply on depends on
        ' that behaviour.
        RefreshUI(LocalArray)
    End Sub
    Private Sub On3_Click(sender As Object, e As EventArgs) Handles On3.Click
        ' Worked trace: with Port at 1, Bank at 2 and GroupSize at 0 when the button is clicked,
        ' this line calls TurnOnRelay(NCDComponent1, 1, 2, 3, 0).
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 3, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub On4_Click(sender As Object, e As EventArgs) Handles On4.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 4, GroupSize.Value)
        ' GroupSize is the same control whose ValueChanged handler redraws the group markers, so
        ' the markers on screen show the group size this call sends.
        RefreshUI(LocalArray)
    End Sub

    Private Sub On5_Click(sender As Object, e As EventArgs) Handles On5.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 5, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub On6_Click(sender As Object, e As EventArgs) Handles On6.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 6, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub On7_Click(sender As Object, e As EventArgs) Handles On7.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 7, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub On8_Click(sender As Object, e As EventArgs) Handles On8.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 8, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub On9_Click(sender As Object, e As EventArgs) Handles On9.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 9, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub On10_Click(sender As Object, e As EventArgs) Handles On10.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 10, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub On11_Click(sender As Object, e As EventArgs) Handles On11.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 11, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub On12_Click(sender As Object, e As EventArgs) Handles On12.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 12, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub On13_Click(sender As Object, e As EventArgs) Handles On13.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 13, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub On14_Click(sender As Object, e As EventArgs) Handles On14.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 14, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub On15_Click(sender As Object, e As EventArgs) Handles On15.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 15, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub On16_Click(sender As Object, e As EventArgs) Handles On16.Click
        ' Relay 16 is the highest number any On or Pulse handler here sends, and Port, Bank and
        ' GroupSize are passed through unchecked, so their ranges are whatever the three controls
        ' allow.
        Dim LocalArray As Byte() = Enterprise.ProXR.TurnOnRelay(NCDComponent1, Port.Value, Bank.Value, 16, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub AllOff_Click(sender As Object, e As EventArgs) Handles AllOff.Click
        ' Bank-wide commands take only Port and Bank; no relay number or GroupSize is sent.
        Dim LocalArray As Byte() = Enterprise.ProXR.AllOff(NCDComponent1, Port.Value, Bank.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub AllOn_Click(sender As Object, e As EventArgs) Handles AllOn.Click
        ' The display is set from the reply rather than by assuming every relay is now on, so it
        ' shows the state the library reports back.
        Dim LocalArray As Byte() = Enterprise.ProXR.AllOn(NCDComponent1, Port.Value, Bank.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Invert_Click(sender As Object, e As EventArgs) Handles Invert.Click
        ' Invert, Reverse and the rotate commands change the pattern relative to what the
        ' controller already holds, and no handler reads that state first; the new pattern reaches
        ' the form only through the returned bytes.
        Dim LocalArray As Byte() = Enterprise.ProXR.Invert(NCDComponent1, Port.Value, Bank.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Reverse_Click(sender As Object, e As EventArgs) Handles Reverse.Click
        ' Reverse is not reproduced locally either; the pattern shown after the click is whatever
        ' the reply holds.
        Dim LocalArray As Byte() = Enterprise.ProXR.Reverse(NCDComponent1, Port.Value, Bank.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub RotateLeft_Click(sender As Object, e As EventArgs) Handles RotateLeft.Click
        ' Each click makes exactly one RotateLeft call with no count argument, so rotating three
        ' places takes three clicks and three library calls, each one refreshing the display.
        Dim LocalArray As Byte() = Enterprise.ProXR.RotateLeft(NCDComponent1, Port.Value, Bank.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub RotateRight_Click(sender As Object, e As EventArgs) Handles RotateRight.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.RotateRight(NCDComponent1, Port.Value, Bank.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Reverse_8_Click(sender As Object, e As EventArgs) Handles Reverse_8.Click
        ' The _8 variants are separate library calls from Reverse, RotateLeft and RotateRight,
        ' although they take the same Port and Bank arguments.
        Dim LocalArray As Byte() = Enterprise.ProXR.Reverse_8(NCDComponent1, Port.Value, Bank.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Rotate_Left_8_Click(sender As Object, e As EventArgs) Handles Rotate_Left_8.Click
        ' Calls RotateLeft_8 once per click with only Port and Bank, the same shape as RotateLeft
        ' above.
        Dim LocalArray As Byte() = Enterprise.ProXR.RotateLeft_8(NCDComponent1, Port.Value, Bank.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Rotate_Right_8_Click(sender As Object, e As EventArgs) Handles Rotate_Right_8.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.RotateRight_8(NCDComponent1, Port.Value, Bank.Value)
        ' Like the other bank-wide calls, the _8 variants send no relay number and no GroupSize,
        ' so the group markers have no bearing on them.
        RefreshUI(LocalArray)
    End Sub

    'Timers
    Private Sub Status_Click(sender As Object, e As EventArgs) Handles Status.Click
        ' The controller is assigned before ShowDialog so the child has it from its first event.
        ' ShowDialog blocks this form until the child closes, so only one of these windows is open
        ' at a time.
        Dim LocalWindow As New frmRelayStatusMap
        LocalWindow.NCDComponent1 = NCDComponent1
        LocalWindow.ShowDialog()
        ' Dispose is called explicitly because a form shown with ShowDialog is only hidden when it
        ' closes, so without this call its window resources would stay held until the garbage
        ' collector finalised it.
        LocalWindow.Dispose()
    End Sub
    Private Sub Timers_Click(sender As Object, e As EventArgs) Handles Timers.Click
        Dim LocalWindow As New frmRelayTimers
        ' Same order as Status_Click: controller first, then the blocking ShowDialog, then Dispose
        ' once the timer window has closed.
        LocalWindow.NCDComponent1 = NCDComponent1
        LocalWindow.ShowDialog()
        LocalWindow.Dispose()
    End Sub

    'Pulse Relay Handling
    Private Sub Pulse1_Click(sender As Object, e As EventArgs) Handles Pulse1.Click
        ' Pulse buttons use the same argument order as the On buttons: controller, Port, Bank,
        ' relay number, GroupSize.
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 1, GroupSize.Value)
        ' The pulse reply goes to RefreshUI just as the On replies do, so the display shows
        ' whatever state the library reports when PulseRelay returns.
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse2_Click(sender As Object, e As EventArgs) Handles Pulse2.Click
        ' Pulse2 to Pulse16 differ from Pulse1 only in the literal relay number; for example, Port
        ' 3, Bank 1 and GroupSize 2 make this line call PulseRelay(NCDComponent1, 3, 1, 2, 2).
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 2, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse3_Click(sender As Object, e As EventArgs) Handles Pulse3.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 3, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse4_Click(sender As Object, e As EventArgs) Handles Pulse4.Click
        ' GroupSize is passed to PulseRelay just as to TurnOnRelay, so the group size the markers
        ' show travels with every pulse command too.
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 4, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse5_Click(sender As Object, e As EventArgs) Handles Pulse5.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 5, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse6_Click(sender As Object, e As EventArgs) Handles Pulse6.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 6, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse7_Click(sender As Object, e As EventArgs) Handles Pulse7.Click
        ' Each Pulse handler makes one library call per click, with no delay or second call, so
        ' the handler itself does not time the pulse.
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 7, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse8_Click(sender As Object, e As EventArgs) Handles Pulse8.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 8, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse9_Click(sender As Object, e As EventArgs) Handles Pulse9.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 9, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse10_Click(sender As Object, e As EventArgs) Handles Pulse10.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 10, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse11_Click(sender As Object, e As EventArgs) Handles Pulse11.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 11, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse12_Click(sender As Object, e As EventArgs) Handles Pulse12.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 12, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse13_Click(sender As Object, e As EventArgs) Handles Pulse13.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 13, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse14_Click(sender As Object, e As EventArgs) Handles Pulse14.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 14, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse15_Click(sender As Object, e As EventArgs) Handles Pulse15.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 15, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    Private Sub Pulse16_Click(sender As Object, e As EventArgs) Handles Pulse16.Click
        ' As with the On buttons, each click reads Port, Bank and GroupSize afresh, so changing
        ' them between clicks needs no other step before the next command.
        Dim LocalArray As Byte() = Enterprise.ProXR.PulseRelay(NCDComponent1, Port.Value, Bank.Value, 16, GroupSize.Value)
        RefreshUI(LocalArray)
    End Sub

    'Macros
    Private Sub Macros_Click(sender As Object, e As EventArgs) Handles Macros.Click
        Dim LocalWindow As New frmMacros
        ' The macro window receives the same controller object, so its commands go out through the
        ' NCDComponent1 this form uses. Nothing here refreshes this form's display after the
        ' window closes, so press UpdateUI to see any relay changes made there.
        LocalWindow.NCDComponent1 = NCDComponent1
        LocalWindow.ShowDialog()
        LocalWindow.Dispose()
    End Sub

    Private Sub Randomize_Click(sender As Object, e As EventArgs) Handles Randomize.Click
        ' The new pattern is known here only from the returned bytes, which RefreshUI displays.
        Dim LocalArray As Byte() = Enterprise.ProXR.Randomize(NCDComponent1, Port.Value, Bank.Value)
        RefreshUI(LocalArray)
    End Sub

    'Emergency Control
    Private Sub EmergencyOn_Click(sender As Object, e As EventArgs) Handles EmergencyOn.Click
        ' Emergency On sends 255 and Emergency Off sends 0 through the same call. The reply is not
        ' passed to RefreshUI, so the display keeps its previous state until UpdateUI is pressed.
        Dim LocalArray As Byte() = Enterprise.ProXR.EmergencyControl(NCDComponent1, 255)
    End Sub

    Private Sub EmergencyOff_Click(sender As Object, e As EventArgs) Handles EmergencyOff.Click
        ' Neither emergency handler passes Port or Bank, so the command does not depend on the
        ' bank chosen on the form.
        Dim LocalArray As Byte() = Enterprise.ProXR.EmergencyControl(NCDComponent1, 0)
    End Sub

    'Group Marker Sizing
    Private Sub GroupSize_ValueChanged(sender As Object, e As EventArgs) Handles GroupSize.ValueChanged
        ' Value 0 hides every marker. Values above 15 match no branch below, so the markers stay
        ' exactly as the previous value left them.
        If GroupSize.Value = 0 Then
            ' Size 0 touches only Visible, leaving positions and widths at their last values. That
            ' has no lasting effect because every nonzero branch sets Location and Size on each
            ' marker it makes visible.
            GroupMarker1.Visible = False
            GroupMarker2.Visible = False
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If

        ' Every branch sets Visible on all eight markers, so the result never depends on the size
        ' shown before. A marker is 40 + 46 × size pixels wide: size 1 gives 86, size 3 gives 178
        ' and size 15 gives 730.
        If GroupSize.Value = 1 Then
            ' The sixteen If blocks each test a different value, so at most one runs per change
            ' and their order does not matter.
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            GroupMarker1.Size = New Point(86, 10)
            GroupMarker2.Visible = True
            GroupMarker2.Location = New Point(170, 13)
            GroupMarker2.Size = New Point(86, 10)
            GroupMarker3.Visible = True
            ' Markers start about 46 × (size + 1) pixels apart. For size 1 that is 92, so the
            ' starts run 77, 170, 261 and on up to 719.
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
            ' The eighth marker ends at 719 + 86 = 805, the same right edge the last marker
            ' reaches for sizes 3 and 7.
            GroupMarker8.Location = New Point(719, 13)
            GroupMarker8.Size = New Point(86, 10)
        End If
        ' Only as many markers are shown as fit before x = 805. For size 2 the fifth marker ends
        ' at 626 + 132 = 758, and a sixth, starting near 764, would end near 896, so markers 6 to
        ' 8 are hidden.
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
            ' Starts are written out as numbers in each branch rather than computed from the size,
            ' so moving the row of markers means editing every branch; 490 here lies within a
            ' pixel of 353 + 138.
            GroupMarker4.Location = New Point(490, 13)
            GroupMarker4.Size = New Point(132, 10)
            GroupMarker5.Visible = True
            GroupMarker5.Location = New Point(626, 13)
            GroupMarker5.Size = New Point(132, 10)
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If
        ' For size 3 the starts are 77, 261, 443 and 627, about 184 = 46 × 4 apart. The last
        ' marker ends at 627 + 178 = 805, the same right edge that size 1 reaches.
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
        ' Size 4 gives width 224 and starts 230 = 46 × 5 apart. The third marker ends at 535 + 224
        ' = 759, and a fourth starting near 765 would end near 989, far past 805, so three are
        ' shown.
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
        ' Sizes 5, 6 and 7 leave room for only two markers. The second one starts at 353, 397 and
        ' 443, stepping by about 46 × (size + 1).
        If GroupSize.Value = 5 Then
            ' The second marker ends at 353 + 270 = 623; a third starting near 629 would end near
            ' 899, so markers 3 to 8 are hidden.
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
        ' For size 6 the second marker ends at 397 + 316 = 713, and a third starting near 719
        ' would run to 1035.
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
        ' For size 7 the second marker ends at 443 + 362 = 805, the right edge size 1 and size 3
        ' also reach.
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
        ' From size 8 upward a second marker would not fit, so only the first is shown. It grows
        ' by 46 pixels per step, from 408 at size 8 to 730 at size 15.
        If GroupSize.Value = 8 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            ' A second marker would start near 77 + 46 × 9 = 491 and, at width 408, end near 899,
            ' beyond 805.
            GroupMarker1.Size = New Point(408, 10)
            GroupMarker2.Visible = False
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If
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
        If GroupSize.Value = 11 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            ' Size 11 follows the same rule: width 40 + 46 × 11 = 546, ending at 77 + 546 = 623.
            GroupMarker1.Size = New Point(546, 10)
            GroupMarker2.Visible = False
            GroupMarker3.Visible = False
            GroupMarker4.Visible = False
            GroupMarker5.Visible = False
            GroupMarker6.Visible = False
            GroupMarker7.Visible = False
            GroupMarker8.Visible = False
        End If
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
        If GroupSize.Value = 15 Then
            GroupMarker1.Visible = True
            GroupMarker1.Location = New Point(77, 13)
            ' At size 15 the single marker spans x = 77 to 77 + 730 = 807.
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

    Private Sub Refresh_Click(sender As Object, e As EventArgs) Handles Refresh.Click
        ' The RelayRefreshing mode argument is 0 here, 1 for RefreshAll, 2 for AutoRefreshOff and
        ' 3 for AutoRefreshOn. None of these four handlers sends its reply to RefreshUI.
        Dim LocalArray As Byte() = Enterprise.ProXR.RelayRefreshing(NCDComponent1, 0)
    End Sub
    ''' <summary>
    ''' No Port or Bank is passed to RelayRefreshing, so the bank chosen on the form plays no part
    ''' in this call or in the other three handlers that use it.
    ''' </summary>
    Private Sub RefreshAll_Click(sender As Object, e As EventArgs) Handles RefreshAll.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.RelayRefreshing(NCDComponent1, 1)
    End Sub

    Private Sub Powerup_Click(sender As Object, e As EventArgs) Handles Powerup.Click
        ' StoreAsPowerUpDefault takes no Port or Bank. Its reply is not displayed.
        Dim LocalArray As Byte() = Enterprise.ProXR.StoreAsPowerUpDefault(NCDComponent1)
    End Sub

    Private Sub UpdateUI_Click(sender As Object, e As EventArgs) Handles UpdateUI.Click
        ' ReadStatus is the only call here that brings the display up to date without sending a
        ' switching command. Use it after the emergency, refresh and power-up commands, which
        ' leave the display unchanged.
        Dim LocalArray As Byte() = Enterprise.ProXR.ReadStatus(NCDComponent1, Port.Value, Bank.Value)
        ' Port and Bank are read at the click, so changing them and pressing UpdateUI shows the
        ' status returned for the newly chosen pair.
        RefreshUI(LocalArray)
    End Sub

    'Internal Refresh Configuration
    Private Sub AutoRefreshOff_Click(sender As Object, e As EventArgs) Handles AutoRefreshOff.Click
        ' Modes 2 and 3 come from separate buttons, and the form stores no record of which was
        ' sent last.
        Dim LocalArray As Byte() = Enterprise.ProXR.RelayRefreshing(NCDComponent1, 2)
    End Sub

    Private Sub AutoRefreshOn_Click(sender As Object, e As EventArgs) Handles AutoRefreshOn.Click
        Dim LocalArray As Byte() = Enterprise.ProXR.RelayRefreshing(NCDComponent1, 3)
    End Sub

    Private Sub Counters_Click(sender As Object, e As EventArgs) Handles Counters.Click
        ' frmCounters reads all sixteen counters in its Load handler, so NCDComponent1 has to be
        ' assigned before ShowDialog, as it is here; assigning it afterwards would leave Load
        ' reading through an unset field.
        Dim LocalWindow As New frmCounters
        LocalWindow.NCDComponent1 = NCDComponent1
        LocalWindow.ShowDialog()
        LocalWindow.Dispose()
    End Sub

    Private Sub LimiterConfiguration_Click(sender As Object, e As EventArgs) Handles LimiterConfiguration.Click
        ' Same assign, show and dispose order as the other four child windows, with the limiter
        ' window sharing this form's controller object.
        Dim LocalWindow As New frmLimiterConfiguration
        LocalWindow.NCDComponent1 = NCDComponent1
        LocalWindow.ShowDialog()
        LocalWindow.Dispose()
    End Sub

End Class
