''' <summary>
''' A dialog for building a short byte command, either from five list selections or by editing the
''' byte fields directly. CommandArray carries the command in and out: element 0 holds the length
''' and elements 1 to 8 hold the bytes. Load copies the array into the controls, and OK copies the
''' controls back into it. Every change to a list selection or to the length reruns RefreshUI, which
''' shows only as many byte fields as the length and enables Generate once all five lists have a
''' selection. Cancel closes the form without writing to the array.
''' </summary>
Public Class frmCommandBuilder

    ''' <summary>
    ''' Nine elements, indices 0 to 8: index 0 is the length and indices 1 to 8 match Command1 to
    ''' Command8.
    ''' </summary>
    Public CommandArray(8) As Byte
    Private Sub GenerateCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateCommand.Click

        ' Counts the bytes written. It is incremented six times, so the generated length is always
        ' 6.
        Dim CBIndex As Byte = 0

        ' Command7 is cleared here because generation never writes to it, so it cannot keep an
        ' earlier value.
        Command1.Value = 0
        Command2.Value = 0
        Command3.Value = 0
        Command4.Value = 0
        Command5.Value = 0
        Command6.Value = 0
        Command7.Value = 0

        ' Byte layout: &HBD, the port index plus 1, &HFD, the command index (zero-based, with no
        ' offset), the bank index plus 1 and the relay index plus 1. For example, the second port,
        ' third command, first bank and fourth relay give BD 02 FD 02 01 04.
        Command1.Value = &HBD
        CBIndex += 1
        Command2.Value = I2CPort.SelectedIndex + 1
        CBIndex += 1
        Command3.Value = &HFD
        CBIndex += 1
        Command4.Value = SelectCommand.SelectedIndex

        CBIndex += 1
        Command5.Value = SelectBank.SelectedIndex + 1
        CBIndex += 1
        Command6.Value = SelectRelay.SelectedIndex + 1

        CBIndex += 1
        ' If the length changes, ValueChanged runs RefreshUI, so exactly six byte fields become
        ' visible.
        CommandLength.Value = CBIndex

        Description.Text = CommandSet.SelectedItem + " " + I2CPort.SelectedItem + " " + SelectCommand.SelectedItem + ":" + SelectBank.SelectedItem + " " + SelectRelay.SelectedItem

    End Sub
    ''' <summary>
    ''' Hides every field pair, then reveals the first N, where N is the length. A length of 3 shows
    ''' Command1 to Command3 with Byte1 to Byte3, and a length of 0 shows none.
    ''' </summary>
    Public Sub RefreshUI()

        Command1.Visible = False
        Byte1.Visible = False
        Command2.Visible = False
        Byte2.Visible = False
        Command3.Visible = False
        Byte3.Visible = False
        Command4.Visible = False
        Byte4.Visible = False
        Command5.Visible = False
        Byte5.Visible = False
        Command6.Visible = False
        Byte6.Visible = False
        Command7.Visible = False
        Byte7.Visible = False
        Command8.Visible = False
        Byte8.Visible = False

        If CommandLength.Value > 0 Then
            Command1.Visible = True
            Byte1.Visible = True
        End If
        If CommandLength.Value > 1 Then
            Command2.Visible = True
            Byte2.Visible = True
        End If
        If CommandLength.Value > 2 Then
            Command3.Visible = True
            Byte3.Visible = True
        End If
        If CommandLength.Value > 3 Then
            Command4.Visible = True
            Byte4.Visible = True
        End If
        If CommandLength.Value > 4 Then
            Command5.Visible = True
            Byte5.Visible = True
        End If
        If CommandLength.Value > 5 Then
            Command6.Visible = True
            Byte6.Visible = True
        End If
        If CommandLength.Value > 6 Then
            Command7.Visible = True
            Byte7.Visible = True
        End If
        If CommandLength.Value > 7 Then
            Command8.Visible = True
            Byte8.Visible = True
        End If

        ' Generate reads SelectedIndex from each list, and that value is -1 when nothing is
        ' selected. For this reason the button stays off until all five lists have a selection.
        GenerateCommand.Enabled = False
        If CommandSet.SelectedItems.Count > 0 Then
            If I2CPort.SelectedItems.Count > 0 Then
                If SelectCommand.SelectedItems.Count > 0 Then
                    If SelectBank.SelectedItems.Count > 0 Then
                        If SelectRelay.SelectedItems.Count > 0 Then
                            GenerateCommand.Enabled = True
                        End If
                    End If
                End If
            End If
        End If
        ' Debug.Print only runs in builds where DEBUG is defined, so this trace never appears in
        ' release builds.
        If GenerateCommand.Enabled = False Then
            Debug.Print(CommandSet.SelectedItems.Count.ToString)
            Debug.Print(I2CPort.SelectedItems.Count.ToString)
            Debug.Print(SelectCommand.SelectedItems.Count.ToString)
            Debug.Print(SelectBank.SelectedItems.Count.ToString)
            Debug.Print(SelectRelay.SelectedItems.Count.ToString)
        End If
    End Sub
    Private Sub frmCommandBuilder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setting the length fires ValueChanged only when it changes (not for a length of 0), so
        ' RefreshUI is run here too: it shows the right number of byte fields and keeps Generate
        ' off until every list has a selection. A stored length above 8 would throw, since
        ' CommandLength allows at most 8.
        CommandLength.Value = CommandArray(0)
        RefreshUI()
        ' The byte values are loaded after RefreshUI because field visibility depends only on the
        ' length.
        Command1.Value = CommandArray(1)
        Command2.Value = CommandArray(2)
        Command3.Value = CommandArray(3)
        Command4.Value = CommandArray(4)
        Command5.Value = CommandArray(5)
        Command6.Value = CommandArray(6)
        Command7.Value = CommandArray(7)
        Command8.Value = CommandArray(8)

    End Sub
    Private Sub CommandLength_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandLength.ValueChanged
        RefreshUI()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Writes all eight bytes back, including hidden ones beyond the length. Each Decimal value
        ' is narrowed to Byte. This handler does not close the form itself.
        CommandArray(0) = CommandLength.Value
        CommandArray(1) = Command1.Value
        CommandArray(2) = Command2.Value
        CommandArray(3) = Command3.Value
        CommandArray(4) = Command4.Value
        CommandArray(5) = Command5.Value
        CommandArray(6) = Command6.Value
        CommandArray(7) = Command7.Value
        CommandArray(8) = Command8.Value
    End Sub
    ''' <summary>
    ''' This handler and the four below it rerun RefreshUI so the Generate button's enabled state
    ''' follows the current selections.
    ''' </summary>
    Private Sub CommandSet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandSet.SelectedIndexChanged
        RefreshUI()
    End Sub
    Private Sub I2CPort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I2CPort.SelectedIndexChanged
        RefreshUI()
    End Sub
    Private Sub SelectCommand_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectCommand.SelectedIndexChanged
        RefreshUI()
    End Sub
    Private Sub SelectBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBank.SelectedIndexChanged
        RefreshUI()
    End Sub
    Private Sub SelectRelay_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectRelay.SelectedIndexChanged
        RefreshUI()
    End Sub
End Class
