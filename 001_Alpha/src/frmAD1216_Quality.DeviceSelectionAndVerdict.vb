' Shows and hides three banks of sixteen rows each, where a row is a label plus AD, ADT and PF
' controls, according to a device number from 0 to 2. The Active0, Active1 and Active2 flags
' record which banks are shown. Clear_Click sets every device flag to False, hides all banks
' through SetInactive and resets each pass/fail display to a red "FAIL". The Pass, Fail and Skip
' buttons stop Timer1 and store a verdict string in TestResult. The beep helpers give audible cues
' that differ by pitch and length, and each call blocks the calling thread for the beep's
' duration.
Partial Public Class frmAD1216_Quality
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Device 0 shows AD1–AD16, device 1 shows AD17–AD32 and device 2 shows AD33–AD48, each row
    ''' with its label, ADT and PF control. Any other value changes nothing, not even a flag. This
    ''' method only makes rows visible and never hides another bank, so several banks can be on
    ''' screen at once. For example, SetActive(1) sets Active1 to True and shows rows from Label32
    ''' with AD17 through Label17 with AD32.
    ''' </summary>
    Public Sub SetActive(ByVal Device As Integer)
        ' These are separate If blocks, not ElseIf, but Device can match only one of them, so
        ' exactly one block or none runs.
        If Device = 0 Then
            ' The flag is set together with the visibility, so Active0 stays in step with what the
            ' user sees for bank 0.
            Active0 = True
            Label1.Visible = True
            AD1.Visible = True
            ADT1.Visible = True
            PF1.Visible = True
            Label2.Visible = True
            AD2.Visible = True
            ADT2.Visible = True
            PF2.Visible = True
            Label3.Visible = True
            AD3.Visible = True
            ADT3.Visible = True
            PF3.Visible = True
            Label4.Visible = True
            AD4.Visible = True
            ADT4.Visible = True
            PF4.Visible = True
            ' Label numbers stop following row order here: rows 5–8 use Label8 down to Label5.
            ' Keep this pairing identical in SetInactive, or one of these labels would stay
            ' visible after the bank is hidden.
            Label8.Visible = True
            AD5.Visible = True
            ADT5.Visible = True
            PF5.Visible = True
            Label7.Visible = True
            AD6.Visible = True
            ADT6.Visible = True
            PF6.Visible = True
            Label6.Visible = True
            AD7.Visible = True
            ADT7.Visible = True
            PF7.Visible = True
            Label5.Visible = True
            AD8.Visible = True
            ADT8.Visible = True
            PF8.Visible = True
            ' Rows 9–16 pair with Label16 down to Label9, another reversed run within bank 0.
            Label16.Visible = True
            AD9.Visible = True
            ADT9.Visible = True
            PF9.Visible = True
            Label15.Visible = True
            AD10.Visible = True
            ADT10.Visible = True
            PF10.Visible = True
            Label14.Visible = True
            AD11.Visible = True
            ADT11.Visible = True
            PF11.Visible = True
            Label13.Visible = True
            AD12.Visible = True
            ADT12.Visible = True
            PF12.Visible = True
            Label12.Visible = True
            AD13.Visible = True
            ADT13.Visible = True
            PF13.Visible = True
            Label11.Visible = True
            AD14.Visible = True
            ADT14.Visible = True
            PF14.Visible = True
            Label10.Visible = True
            AD15.Visible = True
            ADT15.Visible = True
            PF15.Visible = True
            Label9.Visible = True
            AD16.Visible = True
            ADT16.Visible = True
            PF16.Visible = True
        End If
        ' Bank 1 pairs label numbers in falling order with row indices in rising order: Label32
        ' goes with AD17, and Label17 goes with AD32.
        If Device = 1 Then
            Active1 = True
            Label32.Visible = True
            AD17.Visible = True
            ADT17.Visible = True
            PF17.Visible = True
            Label31.Visible = True
            AD18.Visible = True
            ADT18.Visible = True
            PF18.Visible = True
            Label30.Visible = True
            AD19.Visible = True
            ADT19.Visible = True
            PF19.Visible = True
            Label29.Visible = True
            AD20.Visible = True
            ADT20.Visible = True
            PF20.Visible = True
            Label28.Visible = True
            AD21.Visible = True
            ADT21.Visible = True
            PF21.Visible = True
            Label27.Visible = True
            AD22.Visible = True
            ADT22.Visible = True
            PF22.Visible = True
            Label26.Visible = True
            AD23.Visible = True
            ADT23.Visible = True
            PF23.Visible = True
            Label25.Visible = True
            AD24.Visible = True
            ADT24.Visible = True
            PF24.Visible = True
            Label24.Visible = True
            AD25.Visible = True
            ADT25.Visible = True
            PF25.Visible = True
            Label23.Visible = True
            AD26.Visible = True
            ADT26.Visible = True
            PF26.Visible = True
            Label22.Visible = True
            AD27.Visible = True
            ADT27.Visible = True
            PF27.Visible = True
            Label21.Visible = True
            AD28.Visible = True
            ADT28.Visible = True
            PF28.Visible = True
            Label20.Visible = True
            AD29.Visible = True
            ADT29.Visible = True
            PF29.Visible = True
            Label19.Visible = True
            AD30.Visible = True
            ADT30.Visible = True
            PF30.Visible = True
            Label18.Visible = True
            AD31.Visible = True
            ADT31.Visible = True
            PF31.Visible = True
            Label17.Visible = True
            AD32.Visible = True
            ADT32.Visible = True
            PF32.Visible = True
        End If
        ' Bank 2 follows the same reversed pattern, with Label48 paired to AD33 and Label33 paired
        ' to AD48.
        If Device = 2 Then
            Active2 = True
            Label48.Visible = True
            AD33.Visible = True
            ADT33.Visible = True
            PF33.Visible = True
            Label47.Visible = True
            AD34.Visible = True
            ADT34.Visible = True
            PF34.Visible = True
            Label46.Visible = True
            AD35.Visible = True
            ADT35.Visible = True
            PF35.Visible = True
            Label45.Visible = True
            AD36.Visible = True
            ADT36.Visible = True
            PF36.Visible = True
            Label44.Visible = True
            AD37.Visible = True
            ADT37.Visible = True
            PF37.Visible = True
            Label43.Visible = True
            AD38.Visible = True
            ADT38.Visible = True
            PF38.Visible = True
            Label42.Visible = True
            AD39.Visible = True
            ADT39.Visible = True
            PF39.Visible = True
            Label41.Visible = True
            AD40.Visible = True
            ADT40.Visible = True
            PF40.Visible = True
            Label40.Visible = True
            AD41.Visible = True
            ADT41.Visible = True
            PF41.Visible = True
            Label39.Visible = True
            AD42.Visible = True
            ADT42.Visible = True
            PF42.Visible = True
            Label38.Visible = True
            AD43.Visible = True
            ADT43.Visible = True
            PF43.Visible = True
            Label37.Visible = True
            AD44.Visible = True
            ADT44.Visible = True
            PF44.Visible = True
            Label36.Visible = True
            AD45.Visible = True
            ADT45.Visible = True
            PF45.Visible = True
            Label35.Visible = True
            AD46.Visible = True
            ADT46.Visible = True
            PF46.Visible = True
            Label34.Visible = True
            AD47.Visible = True
            ADT47.Visible = True
            PF47.Visible = True
            Label33.Visible = True
            AD48.Visible = True
            ADT48.Visible = True
            PF48.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Mirror of SetActive: it uses the same device-to-bank mapping and the same label pairing,
    ''' hides every control in the bank and clears that bank's Active flag. Values other than 0, 1
    ''' and 2 are ignored. Any row added to or remapped in one method must be changed the same way
    ''' in the other, or a row would stay shown or stay hidden.
    ''' </summary>
    Public Sub SetInactive(ByVal Device As Integer)
        If Device = 0 Then
            ' Clearing the flag first keeps it consistent with the hidden controls that follow.
            Active0 = False
            Label1.Visible = False
            AD1.Visible = False
            ADT1.Visible = False
            PF1.Visible = False
            Label2.Visible = False
            AD2.Visible = False
            ADT2.Visible = False
            PF2.Visible = False
            Label3.Visible = False
            AD3.Visible = False
            ADT3.Visible = False
            PF3.Visible = False
            Label4.Visible = False
            AD4.Visible = False
            ADT4.Visible = False
            PF4.Visible = False
            Label8.Visible = False
            AD5.Visible = False
            ADT5.Visible = False
            PF5.Visible = False
            Label7.Visible = False
            AD6.Visible = False
            ADT6.Visible = False
            PF6.Visible = False
            Label6.Visible = False
            AD7.Visible = False
            ADT7.Visible = False
            PF7.Visible = False
            Label5.Visible = False
            AD8.Visible = False
            ADT8.Visible = False
            PF8.Visible = False
            Label16.Visible = False
            AD9.Visible = False
            ADT9.Visible = False
            PF9.Visible = False
            Label15.Visible = False
            AD10.Visible = False
            ADT10.Visible = False
            PF10.Visible = False
            Label14.Visible = False
            AD11.Visible = False
            ADT11.Visible = False
            PF11.Visible = False
            Label13.Visible = False
            AD12.Visible = False
            ADT12.Visible = False
            PF12.Visible = False
            Label12.Visible = False
            AD13.Visible = False
            ADT13.Visible = False
            PF13.Visible = False
            Label11.Visible = False
            AD14.Visible = False
            ADT14.Visible = False
            PF14.Visible = False
            Label10.Visible = False
            AD15.Visible = False
            ADT15.Visible = False
            PF15.Visible = False
            Label9.Visible = False
            AD16.Visible = False
            ADT16.Visible = False
            PF16.Visible = False
        End If
        If Device = 1 Then
            Active1 = False
            Label32.Visible = False
            AD17.Visible = False
            ADT17.Visible = False
            PF17.Visible = False
            Label31.Visible = False
            AD18.Visible = False
            ADT18.Visible = False
            PF18.Visible = False
            Label30.Visible = False
            AD19.Visible = False
            ADT19.Visible = False
            PF19.Visible = False
            Label29.Visible = False
            AD20.Visible = False
            ADT20.Visible = False
            PF20.Visible = False
            Label28.Visible = False
            AD21.Visible = False
            ADT21.Visible = False
            PF21.Visible = False
            Label27.Visible = False
            AD22.Visible = False
            ADT22.Visible = False
            PF22.Visible = False
            Label26.Visible = False
            AD23.Visible = False
            ADT23.Visible = False
            PF23.Visible = False
            Label25.Visible = False
            AD24.Visible = False
            ADT24.Visible = False
            PF24.Visible = False
            Label24.Visible = False
            AD25.Visible = False
            ADT25.Visible = False
            PF25.Visible = False
            Label23.Visible = False
            AD26.Visible = False
            ADT26.Visible = False
            PF26.Visible = False
            Label22.Visible = False
            AD27.Visible = False
            ADT27.Visible = False
            PF27.Visible = False
            Label21.Visible = False
            AD28.Visible = False
            ADT28.Visible = False
            PF28.Visible = False
            Label20.Visible = False
            AD29.Visible = False
            ADT29.Visible = False
            PF29.Visible = False
            Label19.Visible = False
            AD30.Visible = False
            ADT30.Visible = False
            PF30.Visible = False
            Label18.Visible = False
            AD31.Visible = False
            ADT31.Visible = False
            PF31.Visible = False
            Label17.Visible = False
            AD32.Visible = False
            ADT32.Visible = False
            PF32.Visible = False
        End If
        If Device = 2 Then
            Active2 = False
            Label48.Visible = False
            AD33.Visible = False
            ADT33.Visible = False
            PF33.Visible = False
            Label47.Visible = False
            AD34.Visible = False
            ADT34.Visible = False
            PF34.Visible = False
            Label46.Visible = False
            AD35.Visible = False
            ADT35.Visible = False
            PF35.Visible = False
            Label45.Visible = False
            AD36.Visible = False
            ADT36.Visible = False
            PF36.Visible = False
            Label44.Visible = False
            AD37.Visible = False
            ADT37.Visible = False
            PF37.Visible = False
            Label43.Visible = False
            AD38.Visible = False
            ADT38.Visible = False
            PF38.Visible = False
            Label42.Visible = False
            AD39.Visible = False
            ADT39.Visible = False
            PF39.Visible = False
            Label41.Visible = False
            AD40.Visible = False
            ADT40.Visible = False
            PF40.Visible = False
            Label40.Visible = False
            AD41.Visible = False
            ADT41.Visible = False
            PF41.Visible = False
            Label39.Visible = False
            AD42.Visible = False
            ADT42.Visible = False
            PF42.Visible = False
            Label38.Visible = False
            AD43.Visible = False
            ADT43.Visible = False
            PF43.Visible = False
            Label37.Visible = False
            AD44.Visible = False
            ADT44.Visible = False
            PF44.Visible = False
            Label36.Visible = False
            AD45.Visible = False
            ADT45.Visible = False
            PF45.Visible = False
            Label35.Visible = False
            AD46.Visible = False
            ADT46.Visible = False
            PF46.Visible = False
            Label34.Visible = False
            AD47.Visible = False
            ADT47.Visible = False
            PF47.Visible = False
            Label33.Visible = False
            AD48.Visible = False
            ADT48.Visible = False
            PF48.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Low 400 Hz tone for 100 ms. Console.Beep returns only when the tone ends, and Refresh then
    ''' forces the form to repaint right away, so pending display changes appear even while the
    ''' caller keeps the UI thread busy.
    ''' </summary>
    Public Sub SoundFAIL()
        Console.Beep(400, 100)
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' The parameterless Console.Beep plays the default 800 Hz tone for 200 ms, which sets the pass
    ''' cue apart from the 400 Hz fail cue.
    ''' </summary>
    Public Sub SoundPASS()
        Console.Beep()
    End Sub

    ''' <summary>
    ''' 1600 Hz held for a full second, the longest cue. The calling thread, usually the UI thread,
    ''' is blocked for that second.
    ''' </summary>
    Public Sub SoundFinished()
        Console.Beep(1600, 1000)
    End Sub

    ''' <summary>
    ''' Same pitch as SoundFinished but only 100 ms long, so the two cues are told apart by length
    ''' alone.
    ''' </summary>
    Public Sub SoundSkip()
        Console.Beep(1600, 100)
    End Sub

    ''' <summary>
    ''' Unchecking MD0 hides the DOWN0 and UP0 indicators. Checking it leaves them as they are, so
    ''' any code that shows them again lives outside this handler.
    ''' </summary>
    Private Sub MD0_CheckedChanged(sender As Object, e As EventArgs) Handles MD0.CheckedChanged
        If MD0.Checked = False Then
            DOWN0.Visible = False
            UP0.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule for device 1: unchecking MD1 hides DOWN1 and UP1.
    ''' </summary>
    Private Sub MD1_CheckedChanged(sender As Object, e As EventArgs) Handles MD1.CheckedChanged
        If MD1.Checked = False Then
            DOWN1.Visible = False
            UP1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule for device 2: unchecking MD2 hides DOWN2 and UP2.
    ''' </summary>
    Private Sub MD2_CheckedChanged(sender As Object, e As EventArgs) Handles MD2.CheckedChanged
        If MD2.Checked = False Then
            DOWN2.Visible = False
            UP2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Returns the form to its starting state. All up/down and test flags become False, all three
    ''' banks are hidden and their Active flags cleared, and every pass/fail display reads a red
    ''' "FAIL" until later code overwrites it.
    ''' </summary>
    Private Sub Clear_Click(sender As Object, e As EventArgs) Handles Clear.Click
        ' Test85 and Test86 are cleared together with the device flags so that no earlier test
        ' state carries into the next run.
        Test85 = False
        Test86 = False
        DeviceUp0 = False
        DeviceUp1 = False
        DeviceUp2 = False
        DeviceDown0 = False
        DeviceDown1 = False
        DeviceDown2 = False
        ' All three banks are hidden through SetInactive, which also sets Active0 to Active2 to
        ' False. Hiding them with separate visibility code here would split the rules that
        ' SetInactive keeps.
        Call SetInactive(0)
        Call SetInactive(1)
        Call SetInactive(2)
        ' The bounds 0 To 48 are inclusive, so 49 entries are written. PassFailArray must hold an
        ' element at index 48, or this loop throws an index exception partway through the reset.
        For i As Integer = 0 To 48
            PassFailArray(i).text = "FAIL"
            PassFailArray(i).forecolor = Color.Red
        Next
        ' The up/down indicators are reset to "FAIL" as well, whether or not their MD checkbox is
        ' checked. They are reset even when hidden, so they show "FAIL" again the next time they
        ' are made visible.
        DOWN0.Text = "FAIL"
        DOWN0.ForeColor = Color.Red
        DOWN1.Text = "FAIL"
        DOWN1.ForeColor = Color.Red
        DOWN2.Text = "FAIL"
        DOWN2.ForeColor = Color.Red
        UP0.Text = "FAIL"
        UP0.ForeColor = Color.Red
        UP1.Text = "FAIL"
        UP1.ForeColor = Color.Red
        UP2.Text = "FAIL"
        UP2.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' Timer1 is disabled before the verdict is stored, so no further Tick events fire after the
    ''' operator decides. The exact string "Pass" is what any comparison on TestResult has to match.
    ''' </summary>
    Private Sub Pass_Click(sender As Object, e As EventArgs) Handles Pass.Click
        Timer1.Enabled = False
        TestResult = "Pass"
    End Sub

    ''' <summary>
    ''' Same order as Pass_Click: the timer stops first, then TestResult is set to the exact string
    ''' "Fail".
    ''' </summary>
    Private Sub Fail_Click(sender As Object, e As EventArgs) Handles Fail.Click
        Timer1.Enabled = False
        TestResult = "Fail"
    End Sub

    ''' <summary>
    ''' Skip stops the timer in the same way and records "Skip" as a third verdict, separate from
    ''' "Pass" and "Fail".
    ''' </summary>
    Private Sub Skip_Click(sender As Object, e As EventArgs) Handles Skip.Click
        Timer1.Enabled = False
        TestResult = "Skip"
    End Sub

End Class
