' Rebuilds the relay-control form for the board size chosen by the Relay1 to Relay32 options, then
' recomputes the port values and, once loading is over, calls RelayDriver. RefreshUI first resets
' everything to the smallest layout: only port A showing, ports B to D hidden and disabled, an
' address step of one and the second address hidden. Each size option then has its own If block
' that sets the panel heights, the window height, which GPIO lines are locked as outputs and which
' relay status controls appear. The blocks are separate Ifs rather than ElseIf, so when more than
' one option is checked the last matching block decides the final state. Last, it applies the
' address step, fills Address2, stores the GPIOA to GPIOD and PortA to PortD fields from their
' calculator functions and writes their labels.
Partial Public Class frmI2CRelayControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads only the form's own controls: the checked size option and the Text of the GPIO line
    ''' controls left for the user to choose. Every call starts from the same reset, so it can run
    ''' after any change, and switching from a larger board to a smaller one leaves no port B, C or
    ''' D control showing. User choices on unlocked lines are kept, because the reset never rewrites
    ''' a GPIO line's Text; only the size blocks write Text, and only to Output.
    ''' </summary>
    Sub RefreshUI()

        ' Debug.Print writes to the debugger output only in builds where the DEBUG symbol is
        ' defined; it has no effect on the layout.
        Debug.Print("Resetting GPIO....")

        ' Default caption for the layouts that use port A alone; the 16-relay block and the 24 and
        ' 32-relay blocks replace it later in the same call, so the caption matches the last block
        ' that set it.
        Driver.Text = "MCP23008 Driver"

        ' The B, C and D value labels start hidden; the 16-relay block shows only the B label,
        ' while the 24 and 32-relay blocks show all three. Their values are still recalculated and
        ' written at the end of the method even while hidden.
        GPIOBValue.Visible = False
        GPIOCValue.Visible = False
        GPIODValue.Visible = False

        ' Port labels follow the same rule as the value labels: hidden here, B shown from 16
        ' relays up, C and D shown only for 24 and 32 relays.
        PortBLabel.Visible = False
        PortCLabel.Visible = False
        PortDLabel.Visible = False

        ' Both read buttons start hidden. ReadGPIOA comes back only in the 1, 2 and 4-relay
        ' blocks, where some port A lines can be inputs, and ReadGPIOD only in the 24-relay block,
        ' where port D lines can be inputs; the 8, 16 and 32-relay layouts show neither.
        ReadGPIOA.Visible = False
        ReadGPIOD.Visible = False

        ' Each port B, C and D line is reset as a triple: the line control disabled and hidden,
        ' and its tag hidden. Port A lines are not part of this reset, and this method never hides
        ' them; the blocks below only enable them or lock them as outputs.
        GPIOB0.Enabled = False
        GPIOB0.Visible = False
        GPIOB0Tag.Visible = False

        GPIOB1.Enabled = False
        GPIOB1.Visible = False
        GPIOB1Tag.Visible = False

        GPIOB2.Enabled = False
        GPIOB2.Visible = False
        GPIOB2Tag.Visible = False

        GPIOB3.Enabled = False
        GPIOB3.Visible = False
        GPIOB3Tag.Visible = False

        GPIOB4.Enabled = False
        GPIOB4.Visible = False
        GPIOB4Tag.Visible = False

        GPIOB5.Enabled = False
        GPIOB5.Visible = False
        GPIOB5Tag.Visible = False

        GPIOB6.Enabled = False
        GPIOB6.Visible = False
        GPIOB6Tag.Visible = False

        GPIOB7.Enabled = False
        GPIOB7.Visible = False
        GPIOB7Tag.Visible = False

        ' Port C lines get the same reset; only the 24 and 32-relay blocks make them visible
        ' again, and both lock them as outputs.
        GPIOC0.Enabled = False
        GPIOC0.Visible = False
        GPIOC0Tag.Visible = False

        GPIOC1.Enabled = False
        GPIOC1.Visible = False
        GPIOC1Tag.Visible = False

        GPIOC2.Enabled = False
        GPIOC2.Visible = False
        GPIOC2Tag.Visible = False

        GPIOC3.Enabled = False
        GPIOC3.Visible = False
        GPIOC3Tag.Visible = False

        GPIOC4.Enabled = False
        GPIOC4.Visible = False
        GPIOC4Tag.Visible = False

        GPIOC5.Enabled = False
        GPIOC5.Visible = False
        GPIOC5Tag.Visible = False

        GPIOC6.Enabled = False
        GPIOC6.Visible = False
        GPIOC6Tag.Visible = False

        GPIOC7.Enabled = False
        GPIOC7.Visible = False
        GPIOC7Tag.Visible = False

        ' Port D lines are reset the same way. The 24-relay block shows and enables them so each
        ' can be chosen as input or output, while the 32-relay block shows them locked as outputs.
        GPIOD0.Enabled = False
        GPIOD0.Visible = False
        GPIOD0Tag.Visible = False

        GPIOD1.Enabled = False
        GPIOD1.Visible = False
        GPIOD1Tag.Visible = False

        GPIOD2.Enabled = False
        GPIOD2.Visible = False
        GPIOD2Tag.Visible = False

        GPIOD3.Enabled = False
        GPIOD3.Visible = False
        GPIOD3Tag.Visible = False

        GPIOD4.Enabled = False
        GPIOD4.Visible = False
        GPIOD4Tag.Visible = False

        GPIOD5.Enabled = False
        GPIOD5.Visible = False
        GPIOD5Tag.Visible = False

        GPIOD6.Enabled = False
        GPIOD6.Visible = False
        GPIOD6Tag.Visible = False

        GPIOD7.Enabled = False
        GPIOD7.Visible = False
        GPIOD7Tag.Visible = False

        ' Default step of 1 for the address selector; the 24 and 32-relay blocks change it to 2.
        ' The field is applied to Address.Increment only after all size blocks have run.
        AddressIncrement = 1
        ' The second address and its label are hidden by default and shown only for the two-chip
        ' layouts of 24 and 32 relays. Address2 still receives a value at the end of the method
        ' either way.
        Label2.Visible = False
        Address2.Visible = False

        ' One-relay layout: only the first port A line is fixed as an output and the other seven
        ' follow the user's setting. Since this and the following size checks are separate Ifs, a
        ' later checked option would override whatever this block sets.
        If Relay1.Checked Then
            ' The panel heights fix the rest of the geometry. In every size block the RelayControl
            ' top equals the configuration panel height plus 27: 84 + 27 = 111 here, 132 + 27 =
            ' 159 for 16 relays and 236 + 27 = 263 for 24 and 32.
            GPIOConfiguration.Height = 84
            RelayControl.Height = 84

            ' RelayControl.Height is set to 84 above and again from GPIOConfiguration.Height
            ' below; both give 84, so the two panels end the same height, as in the other blocks,
            ' which set it only from GPIOConfiguration.Height.
            RelayControl.Location = New Point(218, 111)
            RelayControl.Height = GPIOConfiguration.Height
            ' The 1, 2, 4 and 8-relay layouts use a fixed window height of 298. The formula used
            ' by the larger layouts, panel height twice plus 78, would give 84 + 84 + 78 = 246
            ' here, so changing that formula does not affect the small boards.
            Me.Height = 298


            ' Line A0 is written as Output and disabled, so the first relay is an output whatever
            ' was chosen before, and the user cannot change it in this layout.
            GPIOA0.Text = "Output"
            GPIOA0.Enabled = False
            ' Lines A1 to A7 are enabled without touching their Text, so the Output or Input
            ' choice the user made earlier survives the refresh and drives the checks below.
            GPIOA1.Enabled = True
            GPIOA2.Enabled = True
            GPIOA3.Enabled = True
            GPIOA4.Enabled = True
            GPIOA5.Enabled = True
            GPIOA6.Enabled = True
            GPIOA7.Enabled = True

            ' The port A read button is shown because lines A1 to A7 may be set as inputs in this
            ' layout.
            ReadGPIOA.Visible = True

            ' Relay 1 is shown and enabled without a check because its line, A0, was just locked
            ' as an output.
            RelayStatus1.Enabled = True
            RelayStatus1.Visible = True
            RelayTag1.Visible = True

            ' Line An controls relay n + 1 and its tag. Only Text equal to Output takes the output
            ' path; any other text is handled as an input. Example: if GPIOA1 reads Input,
            ' RelayStatus2 is disabled and hidden while RelayTag2 stays visible with Input 2, so
            ' the row shows a label but no switch.
            If GPIOA1.Text = "Output" Then
                RelayStatus2.Enabled = True
                RelayStatus2.Visible = True
                RelayTag2.Visible = True
                RelayTag2.Text = "Output 2"
            Else
                RelayStatus2.Enabled = False
                RelayStatus2.Visible = False
                RelayTag2.Visible = True
                RelayTag2.Text = "Input 2"
            End If

            ' Same pattern for line A2 and relay 3; in this block the input path hides the status
            ' control, whereas the 2 and 4-relay blocks leave it shown and disabled.
            If GPIOA2.Text = "Output" Then
                RelayStatus3.Enabled = True
                RelayStatus3.Visible = True
                RelayTag3.Visible = True
                RelayTag3.Text = "Output 3"
            Else
                RelayStatus3.Enabled = False
                RelayStatus3.Visible = False
                RelayTag3.Visible = True
                RelayTag3.Text = "Input 3"
            End If

            If GPIOA3.Text = "Output" Then
                RelayStatus4.Enabled = True
                RelayStatus4.Visible = True
                RelayTag4.Visible = True
                RelayTag4.Text = "Output 4"
            Else
                RelayStatus4.Enabled = False
                RelayStatus4.Visible = False
                RelayTag4.Visible = True
                RelayTag4.Text = "Input 4"
            End If

            If GPIOA4.Text = "Output" Then
                RelayStatus5.Enabled = True
                RelayStatus5.Visible = True
                RelayTag5.Visible = True
                RelayTag5.Text = "Output 5"
            Else
                RelayStatus5.Enabled = False
                RelayStatus5.Visible = False
                RelayTag5.Visible = True
                RelayTag5.Text = "Input 5"
            End If

            If GPIOA5.Text = "Output" Then
                RelayStatus6.Enabled = True
                RelayStatus6.Visible = True
                RelayTag6.Visible = True
                RelayTag6.Text = "Output 6"
            Else
                RelayStatus6.Enabled = False
                RelayStatus6.Visible = False
                RelayTag6.Visible = True
                RelayTag6.Text = "Input 6"
            End If

            If GPIOA6.Text = "Output" Then
                RelayStatus7.Enabled = True
                RelayStatus7.Visible = True
                RelayTag7.Visible = True
                RelayTag7.Text = "Output 7"
            Else
                RelayStatus7.Enabled = False
                RelayStatus7.Visible = False
                RelayTag7.Visible = True
                RelayTag7.Text = "Input 7"
            End If

            If GPIOA7.Text = "Output" Then
                RelayStatus8.Enabled = True
                RelayStatus8.Visible = True
                RelayTag8.Visible = True
                RelayTag8.Text = "Output 8"
            Else
                RelayStatus8.Enabled = False
                RelayStatus8.Visible = False
                RelayTag8.Visible = True
                RelayTag8.Text = "Input 8"
            End If

            ' Relays 9 to 32 are hidden because a one-relay board uses port A only.
            RelayStatus9.Enabled = False
            RelayStatus9.Visible = False
            RelayTag9.Visible = False

            RelayStatus10.Enabled = False
            RelayStatus10.Visible = False
            RelayTag10.Visible = False

            RelayStatus11.Enabled = False
            RelayStatus11.Visible = False
            RelayTag11.Visible = False

            RelayStatus12.Enabled = False
            RelayStatus12.Visible = False
            RelayTag12.Visible = False

            RelayStatus13.Enabled = False
            RelayStatus13.Visible = False
            RelayTag13.Visible = False

            RelayStatus14.Enabled = False
            RelayStatus14.Visible = False
            RelayTag14.Visible = False

            RelayStatus15.Enabled = False
            RelayStatus15.Visible = False
            RelayTag15.Visible = False

            RelayStatus16.Enabled = False
            RelayStatus16.Visible = False
            RelayTag16.Visible = False

            RelayStatus17.Enabled = False
            RelayStatus17.Visible = False
            RelayTag17.Visible = False

            RelayStatus18.Enabled = False
            RelayStatus18.Visible = False
            RelayTag18.Visible = False

            RelayStatus19.Enabled = False
            RelayStatus19.Visible = False
            RelayTag19.Visible = False

            RelayStatus20.Enabled = False
            RelayStatus20.Visible = False
            RelayTag20.Visible = False

            RelayStatus21.Enabled = False
            RelayStatus21.Visible = False
            RelayTag21.Visible = False

            RelayStatus22.Enabled = False
            RelayStatus22.Visible = False
            RelayTag22.Visible = False

            RelayStatus23.Enabled = False
            RelayStatus23.Visible = False
            RelayTag23.Visible = False

            RelayStatus24.Enabled = False
            RelayStatus24.Visible = False
            RelayTag24.Visible = False

            RelayStatus25.Enabled = False
            RelayStatus25.Visible = False
            RelayTag25.Visible = False

            RelayStatus26.Enabled = False
            RelayStatus26.Visible = False
            RelayTag26.Visible = False

            RelayStatus27.Enabled = False
            RelayStatus27.Visible = False
            RelayTag27.Visible = False

            RelayStatus28.Enabled = False
            RelayStatus28.Visible = False
            RelayTag28.Visible = False

            RelayStatus29.Enabled = False
            RelayStatus29.Visible = False
            RelayTag29.Visible = False

            RelayStatus30.Enabled = False
            RelayStatus30.Visible = False
            RelayTag30.Visible = False

            RelayStatus31.Enabled = False
            RelayStatus31.Visible = False
            RelayTag31.Visible = False

            RelayStatus32.Enabled = False
            RelayStatus32.Visible = False
            RelayTag32.Visible = False
        End If

        ' Two-relay layout: lines A0 and A1 are fixed as outputs, A2 to A7 follow the user's
        ' choice, and relays 9 to 32 are hidden as in the one-relay layout.
        If Relay2.Checked Then
            ' Only the configuration panel height is set here; RelayControl takes the same 84 from
            ' it two lines below, giving the same geometry as the one-relay layout.
            GPIOConfiguration.Height = 84

            RelayControl.Location = New Point(218, 111)
            RelayControl.Height = GPIOConfiguration.Height
            Me.Height = 298

            ' A0 and A1 Text is overwritten with Output, so if A1 was set as an input while the
            ' one-relay layout was active, it turns back into an output when switching to two
            ' relays.
            GPIOA0.Text = "Output"
            GPIOA0.Enabled = False
            GPIOA1.Text = "Output"
            GPIOA1.Enabled = False
            GPIOA2.Enabled = True
            GPIOA3.Enabled = True
            GPIOA4.Enabled = True
            GPIOA5.Enabled = True
            GPIOA6.Enabled = True
            GPIOA7.Enabled = True

            ReadGPIOA.Visible = True

            ' Relays 1 and 2 are shown without checks since their lines were locked as outputs
            ' just above.
            RelayStatus1.Enabled = True
            RelayStatus1.Visible = True
            RelayTag1.Visible = True

            RelayStatus2.Enabled = True
            RelayStatus2.Visible = True
            RelayTag2.Visible = True

            ' From relay 3 on, the choice is read from A2 to A7. Here the input path leaves the
            ' status control visible but disabled, unlike the one-relay block, which hides it.
            ' Example: GPIOA2 set to Input gives a greyed RelayStatus3 beside the tag Input 3.
            If GPIOA2.Text = "Output" Then
                RelayStatus3.Enabled = True
                RelayStatus3.Visible = True
                RelayTag3.Visible = True
                RelayTag3.Text = "Output 3"
            Else
                RelayStatus3.Enabled = False
                RelayStatus3.Visible = True
                RelayTag3.Visible = True
                RelayTag3.Text = "Input 3"
            End If

            If GPIOA3.Text = "Output" Then
                RelayStatus4.Enabled = True
                RelayStatus4.Visible = True
                RelayTag4.Visible = True
                RelayTag4.Text = "Output 4"
            Else
                RelayStatus4.Enabled = False
                RelayStatus4.Visible = True
                RelayTag4.Visible = True
                RelayTag4.Text = "Input 4"
            End If

            If GPIOA4.Text = "Output" Then
                RelayStatus5.Enabled = True
                RelayStatus5.Visible = True
                RelayTag5.Visible = True
                RelayTag5.Text = "Output 5"
            Else
                RelayStatus5.Enabled = False
                RelayStatus5.Visible = True
                RelayTag5.Visible = True
                RelayTag5.Text = "Input 5"
            End If

            If GPIOA5.Text = "Output" Then
                RelayStatus6.Enabled = True
                RelayStatus6.Visible = True
                RelayTag6.Visible = True
                RelayTag6.Text = "Output 6"
            Else
                RelayStatus6.Enabled = False
                RelayStatus6.Visible = True
                RelayTag6.Visible = True
                RelayTag6.Text = "Input 6"
            End If

            If GPIOA6.Text = "Output" Then
                RelayStatus7.Enabled = True
                RelayStatus7.Visible = True
                RelayTag7.Visible = True
                RelayTag7.Text = "Output 7"
            Else
                RelayStatus7.Enabled = False
                RelayStatus7.Visible = True
                RelayTag7.Visible = True
                RelayTag7.Text = "Input 7"
            End If

            If GPIOA7.Text = "Output" Then
                RelayStatus8.Enabled = True
                RelayStatus8.Visible = True
                RelayTag8.Visible = True
                RelayTag8.Text = "Output 8"
            Else
                RelayStatus8.Enabled = False
                RelayStatus8.Visible = True
                RelayTag8.Visible = True
                RelayTag8.Text = "Input 8"
            End If

            ' Relays 9 to 32 are switched off and hidden the same way in every layout that uses
            ' port A alone.
            RelayStatus9.Enabled = False
            RelayStatus9.Visible = False
            RelayTag9.Visible = False

            RelayStatus10.Enabled = False
            RelayStatus10.Visible = False
            RelayTag10.Visible = False

            RelayStatus11.Enabled = False
            RelayStatus11.Visible = False
            RelayTag11.Visible = False

            RelayStatus12.Enabled = False
            RelayStatus12.Visible = False
            RelayTag12.Visible = False

            RelayStatus13.Enabled = False
            RelayStatus13.Visible = False
            RelayTag13.Visible = False

            RelayStatus14.Enabled = False
            RelayStatus14.Visible = False
            RelayTag14.Visible = False

            RelayStatus15.Enabled = False
            RelayStatus15.Visible = False
            RelayTag15.Visible = False

            RelayStatus16.Enabled = False
            RelayStatus16.Visible = False
            RelayTag16.Visible = False

            RelayStatus17.Enabled = False
            RelayStatus17.Visible = False
            RelayTag17.Visible = False

            RelayStatus18.Enabled = False
            RelayStatus18.Visible = False
            RelayTag18.Visible = False

            RelayStatus19.Enabled = False
            RelayStatus19.Visible = False
            RelayTag19.Visible = False

            RelayStatus20.Enabled = False
            RelayStatus20.Visible = False
            RelayTag20.Visible = False

            RelayStatus21.Enabled = False
            RelayStatus21.Visible = False
            RelayTag21.Visible = False

            RelayStatus22.Enabled = False
            RelayStatus22.Visible = False
            RelayTag22.Visible = False

            RelayStatus23.Enabled = False
            RelayStatus23.Visible = False
            RelayTag23.Visible = False

            RelayStatus24.Enabled = False
            RelayStatus24.Visible = False
            RelayTag24.Visible = False

            RelayStatus25.Enabled = False
            RelayStatus25.Visible = False
            RelayTag25.Visible = False

            RelayStatus26.Enabled = False
            RelayStatus26.Visible = False
            RelayTag26.Visible = False

            RelayStatus27.Enabled = False
            RelayStatus27.Visible = False
            RelayTag27.Visible = False

            RelayStatus28.Enabled = False
            RelayStatus28.Visible = False
            RelayTag28.Visible = False

            RelayStatus29.Enabled = False
            RelayStatus29.Visible = False
            RelayTag29.Visible = False

            RelayStatus30.Enabled = False
            RelayStatus30.Visible = False
            RelayTag30.Visible = False

            RelayStatus31.Enabled = False
            RelayStatus31.Visible = False
            RelayTag31.Visible = False

            RelayStatus32.Enabled = False
            RelayStatus32.Visible = False
            RelayTag32.Visible = False
        End If

        ' Four-relay layout: lines A0 to A3 are locked as outputs and A4 to A7 stay selectable,
        ' with the same panel and window sizes as the one and two-relay layouts.
        If Relay4.Checked Then
            GPIOConfiguration.Height = 84

            RelayControl.Location = New Point(218, 111)
            RelayControl.Height = GPIOConfiguration.Height
            Me.Height = 298

            ' Overwriting A0 to A3 with Output discards any input setting these lines had in a
            ' smaller layout, and disabling them keeps the user from changing them back.
            GPIOA0.Text = "Output"
            GPIOA0.Enabled = False
            GPIOA1.Text = "Output"
            GPIOA1.Enabled = False
            GPIOA2.Text = "Output"
            GPIOA2.Enabled = False
            GPIOA3.Text = "Output"
            GPIOA3.Enabled = False
            GPIOA4.Enabled = True
            GPIOA5.Enabled = True
            GPIOA6.Enabled = True
            GPIOA7.Enabled = True

            ' The read button is still shown since A4 to A7 can be inputs.
            ReadGPIOA.Visible = True

            ' Relays 1 to 4 match the locked lines and are shown and enabled without checks in
            ' this layout.
            RelayStatus1.Enabled = True
            RelayStatus1.Visible = True
            RelayTag1.Visible = True

            RelayStatus2.Enabled = True
            RelayStatus2.Visible = True
            RelayTag2.Visible = True

            RelayStatus3.Enabled = True
            RelayStatus3.Visible = True
            RelayTag3.Visible = True

            RelayStatus4.Enabled = True
            RelayStatus4.Visible = True
            RelayTag4.Visible = True

            ' Relays 5 to 8 follow lines A4 to A7 with the same visible-but-disabled input path as
            ' the two-relay layout. Example: GPIOA4 set to Input and GPIOA5 set to Output give a
            ' disabled RelayStatus5 tagged Input 5 and an enabled RelayStatus6 tagged Output 6.
            If GPIOA4.Text = "Output" Then
                RelayStatus5.Enabled = True
                RelayStatus5.Visible = True
                RelayTag5.Visible = True
                RelayTag5.Text = "Output 5"
            Else
                RelayStatus5.Enabled = False
                RelayStatus5.Visible = True
                RelayTag5.Visible = True
                RelayTag5.Text = "Input 5"
            End If

            If GPIOA5.Text = "Output" Then
                RelayStatus6.Enabled = True
                RelayStatus6.Visible = True
                RelayTag6.Visible = True
                RelayTag6.Text = "Output 6"
            Else
                RelayStatus6.Enabled = False
                RelayStatus6.Visible = True
                RelayTag6.Visible = True
                RelayTag6.Text = "Input 6"
            End If

            If GPIOA6.Text = "Output" Then
                RelayStatus7.Enabled = True
                RelayStatus7.Visible = True
                RelayTag7.Visible = True
                RelayTag7.Text = "Output 7"
            Else
                RelayStatus7.Enabled = False
                RelayStatus7.Visible = True
                RelayTag7.Visible = True
                RelayTag7.Text = "Input 7"
            End If

            If GPIOA7.Text = "Output" Then
                RelayStatus8.Enabled = True
                RelayStatus8.Visible = True
                RelayTag8.Visible = True
                RelayTag8.Text = "Output 8"
            Else
                RelayStatus8.Enabled = False
                RelayStatus8.Visible = True
                RelayTag8.Visible = True
                RelayTag8.Text = "Input 8"
            End If

            ' Relays 9 to 32 are hidden as in the other port A only layouts.
            RelayStatus9.Enabled = False
            RelayStatus9.Visible = False
            RelayTag9.Visible = False

            RelayStatus10.Enabled = False
            RelayStatus10.Visible = False
            RelayTag10.Visible = False

            RelayStatus11.Enabled = False
            RelayStatus11.Visible = False
            RelayTag11.Visible = False

            RelayStatus12.Enabled = False
            RelayStatus12.Visible = False
            RelayTag12.Visible = False

            RelayStatus13.Enabled = False
            RelayStatus13.Visible = False
            RelayTag13.Visible = False

            RelayStatus14.Enabled = False
            RelayStatus14.Visible = False
            RelayTag14.Visible = False

            RelayStatus15.Enabled = False
            RelayStatus15.Visible = False
            RelayTag15.Visible = False

            RelayStatus16.Enabled = False
            RelayStatus16.Visible = False
            RelayTag16.Visible = False

            RelayStatus17.Enabled = False
            RelayStatus17.Visible = False
            RelayTag17.Visible = False

            RelayStatus18.Enabled = False
            RelayStatus18.Visible = False
            RelayTag18.Visible = False

            RelayStatus19.Enabled = False
            RelayStatus19.Visible = False
            RelayTag19.Visible = False

            RelayStatus20.Enabled = False
            RelayStatus20.Visible = False
            RelayTag20.Visible = False

            RelayStatus21.Enabled = False
            RelayStatus21.Visible = False
            RelayTag21.Visible = False

            RelayStatus22.Enabled = False
            RelayStatus22.Visible = False
            RelayTag22.Visible = False

            RelayStatus23.Enabled = False
            RelayStatus23.Visible = False
            RelayTag23.Visible = False

            RelayStatus24.Enabled = False
            RelayStatus24.Visible = False
            RelayTag24.Visible = False

            RelayStatus25.Enabled = False
            RelayStatus25.Visible = False
            RelayTag25.Visible = False

            RelayStatus26.Enabled = False
            RelayStatus26.Visible = False
            RelayTag26.Visible = False

            RelayStatus27.Enabled = False
            RelayStatus27.Visible = False
            RelayTag27.Visible = False

            RelayStatus28.Enabled = False
            RelayStatus28.Visible = False
            RelayTag28.Visible = False

            RelayStatus29.Enabled = False
            RelayStatus29.Visible = False
            RelayTag29.Visible = False

            RelayStatus30.Enabled = False
            RelayStatus30.Visible = False
            RelayTag30.Visible = False

            RelayStatus31.Enabled = False
            RelayStatus31.Visible = False
            RelayTag31.Visible = False

            RelayStatus32.Enabled = False
            RelayStatus32.Visible = False
            RelayTag32.Visible = False
        End If

        ' Eight-relay layout: the whole of port A is locked as outputs, so there are no per-line
        ' checks, and the port A read button stays hidden from the reset at the top.
        If Relay8.Checked Then
            GPIOConfiguration.Height = 84

            RelayControl.Location = New Point(218, 111)
            RelayControl.Height = GPIOConfiguration.Height
            Me.Height = 298

            ' All eight A lines are written as Output and disabled, which also clears any input
            ' setting left over from a smaller layout.
            GPIOA0.Text = "Output"
            GPIOA0.Enabled = False
            GPIOA1.Text = "Output"
            GPIOA1.Enabled = False
            GPIOA2.Text = "Output"
            GPIOA2.Enabled = False
            GPIOA3.Text = "Output"
            GPIOA3.Enabled = False
            GPIOA4.Text = "Output"
            GPIOA4.Enabled = False
            GPIOA5.Text = "Output"
            GPIOA5.Enabled = False
            GPIOA6.Text = "Output"
            GPIOA6.Enabled = False
            GPIOA7.Text = "Output"
            GPIOA7.Enabled = False

            ' Relays 1 to 8 are shown and enabled without checks, one per locked port A line.
            RelayStatus1.Enabled = True
            RelayStatus1.Visible = True
            RelayTag1.Visible = True

            RelayStatus2.Enabled = True
            RelayStatus2.Visible = True
            RelayTag2.Visible = True

            RelayStatus3.Enabled = True
            RelayStatus3.Visible = True
            RelayTag3.Visible = True

            RelayStatus4.Enabled = True
            RelayStatus4.Visible = True
            RelayTag4.Visible = True

            RelayStatus5.Enabled = True
            RelayStatus5.Visible = True
            RelayTag5.Visible = True

            RelayStatus6.Enabled = True
            RelayStatus6.Visible = True
            RelayTag6.Visible = True

            RelayStatus7.Enabled = True
            RelayStatus7.Visible = True
            RelayTag7.Visible = True

            RelayStatus8.Enabled = True
            RelayStatus8.Visible = True
            RelayTag8.Visible = True

            ' Relays 9 to 32 stay off because ports B to D are not shown in this layout.
            RelayStatus9.Enabled = False
            RelayStatus9.Visible = False
            RelayTag9.Visible = False

            RelayStatus10.Enabled = False
            RelayStatus10.Visible = False
            RelayTag10.Visible = False

            RelayStatus11.Enabled = False
            RelayStatus11.Visible = False
            RelayTag11.Visible = False

            RelayStatus12.Enabled = False
            RelayStatus12.Visible = False
            RelayTag12.Visible = False

            RelayStatus13.Enabled = False
            RelayStatus13.Visible = False
            RelayTag13.Visible = False

            RelayStatus14.Enabled = False
            RelayStatus14.Visible = False
            RelayTag14.Visible = False

            RelayStatus15.Enabled = False
            RelayStatus15.Visible = False
            RelayTag15.Visible = False

            RelayStatus16.Enabled = False
            RelayStatus16.Visible = False
            RelayTag16.Visible = False

            RelayStatus17.Enabled = False
            RelayStatus17.Visible = False
            RelayTag17.Visible = False

            RelayStatus18.Enabled = False
            RelayStatus18.Visible = False
            RelayTag18.Visible = False

            RelayStatus19.Enabled = False
            RelayStatus19.Visible = False
            RelayTag19.Visible = False

            RelayStatus20.Enabled = False
            RelayStatus20.Visible = False
            RelayTag20.Visible = False

            RelayStatus21.Enabled = False
            RelayStatus21.Visible = False
            RelayTag21.Visible = False

            RelayStatus22.Enabled = False
            RelayStatus22.Visible = False
            RelayTag22.Visible = False

            RelayStatus23.Enabled = False
            RelayStatus23.Visible = False
            RelayTag23.Visible = False

            RelayStatus24.Enabled = False
            RelayStatus24.Visible = False
            RelayTag24.Visible = False

            RelayStatus25.Enabled = False
            RelayStatus25.Visible = False
            RelayTag25.Visible = False

            RelayStatus26.Enabled = False
            RelayStatus26.Visible = False
            RelayTag26.Visible = False

            RelayStatus27.Enabled = False
            RelayStatus27.Visible = False
            RelayTag27.Visible = False

            RelayStatus28.Enabled = False
            RelayStatus28.Visible = False
            RelayTag28.Visible = False

            RelayStatus29.Enabled = False
            RelayStatus29.Visible = False
            RelayTag29.Visible = False

            RelayStatus30.Enabled = False
            RelayStatus30.Visible = False
            RelayTag30.Visible = False

            RelayStatus31.Enabled = False
            RelayStatus31.Visible = False
            RelayTag31.Visible = False

            RelayStatus32.Enabled = False
            RelayStatus32.Visible = False
            RelayTag32.Visible = False

        End If

        ' Sixteen-relay layout: port B is added, ports A and B are both locked as outputs, and
        ' relays 1 to 16 are shown.
        If Relay16.Checked Then
            ' The taller panel moves and grows the rest: RelayControl sits at 132 + 27 = 159 and
            ' the window height becomes 132 + 132 + 78 = 342.
            GPIOConfiguration.Height = 132

            RelayControl.Location = New Point(218, 159)
            RelayControl.Height = GPIOConfiguration.Height
            Me.Height = RelayControl.Height + GPIOConfiguration.Height + 78
            ' Only the port B value and label are shown; those for C and D stay hidden from the
            ' reset.
            GPIOBValue.Visible = True
            PortBLabel.Visible = True

            ' Port B lines are enabled and shown here, but the later assignments write Output and
            ' disable each one, so the final state of every B line is visible, locked and set to
            ' Output.
            GPIOB0.Enabled = True
            GPIOB0.Visible = True
            GPIOB0Tag.Visible = True

            GPIOB1.Enabled = True
            GPIOB1.Visible = True
            GPIOB1Tag.Visible = True

            GPIOB2.Enabled = True
            GPIOB2.Visible = True
            GPIOB2Tag.Visible = True

            GPIOB3.Enabled = True
            GPIOB3.Visible = True
            GPIOB3Tag.Visible = True

            GPIOB4.Enabled = True
            GPIOB4.Visible = True
            GPIOB4Tag.Visible = True

            GPIOB5.Enabled = True
            GPIOB5.Visible = True
            GPIOB5Tag.Visible = True

            GPIOB6.Enabled = True
            GPIOB6.Visible = True
            GPIOB6Tag.Visible = True

            GPIOB7.Enabled = True
            GPIOB7.Visible = True
            GPIOB7Tag.Visible = True

            ' Caption for the 16-line layout, replacing the default set at the top.
            Driver.Text = "MCP23017 Driver"
            ' Port A is fully locked as outputs, the same as in the eight-relay layout.
            GPIOA0.Text = "Output"
            GPIOA0.Enabled = False
            GPIOA1.Text = "Output"
            GPIOA1.Enabled = False
            GPIOA2.Text = "Output"
            GPIOA2.Enabled = False
            GPIOA3.Text = "Output"
            GPIOA3.Enabled = False
            GPIOA4.Text = "Output"
            GPIOA4.Enabled = False
            GPIOA5.Text = "Output"
            GPIOA5.Enabled = False
            GPIOA6.Text = "Output"
            GPIOA6.Enabled = False
            GPIOA7.Text = "Output"
            GPIOA7.Enabled = False

            ' Port B is locked the same way, overriding the enabled state set above.
            GPIOB0.Text = "Output"
            GPIOB0.Enabled = False
            GPIOB1.Text = "Output"
            GPIOB1.Enabled = False
            GPIOB2.Text = "Output"
            GPIOB2.Enabled = False
            GPIOB3.Text = "Output"
            GPIOB3.Enabled = False
            GPIOB4.Text = "Output"
            GPIOB4.Enabled = False
            GPIOB5.Text = "Output"
            GPIOB5.Enabled = False
            GPIOB6.Text = "Output"
            GPIOB6.Enabled = False
            GPIOB7.Text = "Output"
            GPIOB7.Enabled = False

            ' Relays 1 to 16 map to lines A0 to A7 and then B0 to B7 in order, and all are shown
            ' and enabled.
            RelayStatus1.Enabled = True
            RelayStatus1.Visible = True
            RelayTag1.Visible = True

            RelayStatus2.Enabled = True
            RelayStatus2.Visible = True
            RelayTag2.Visible = True

            RelayStatus3.Enabled = True
            RelayStatus3.Visible = True
            RelayTag3.Visible = True

            RelayStatus4.Enabled = True
            RelayStatus4.Visible = True
            RelayTag4.Visible = True

            RelayStatus5.Enabled = True
            RelayStatus5.Visible = True
            RelayTag5.Visible = True

            RelayStatus6.Enabled = True
            RelayStatus6.Visible = True
            RelayTag6.Visible = True

            RelayStatus7.Enabled = True
            RelayStatus7.Visible = True
            RelayTag7.Visible = True

            RelayStatus8.Enabled = True
            RelayStatus8.Visible = True
            RelayTag8.Visible = True

            RelayStatus9.Enabled = True
            RelayStatus9.Visible = True
            RelayTag9.Visible = True

            RelayStatus10.Enabled = True
            RelayStatus10.Visible = True
            RelayTag10.Visible = True

            RelayStatus11.Enabled = True
            RelayStatus11.Visible = True
            RelayTag11.Visible = True

            RelayStatus12.Enabled = True
            RelayStatus12.Visible = True
            RelayTag12.Visible = True

            RelayStatus13.Enabled = True
            RelayStatus13.Visible = True
            RelayTag13.Visible = True

            RelayStatus14.Enabled = True
            RelayStatus14.Visible = True
            RelayTag14.Visible = True

            RelayStatus15.Enabled = True
            RelayStatus15.Visible = True
            RelayTag15.Visible = True

            RelayStatus16.Enabled = True
            RelayStatus16.Visible = True
            RelayTag16.Visible = True

            ' Relays 17 to 32 are hidden because ports C and D are not shown in this layout.
            RelayStatus17.Enabled = False
            RelayStatus17.Visible = False
            RelayTag17.Visible = False

            RelayStatus18.Enabled = False
            RelayStatus18.Visible = False
            RelayTag18.Visible = False

            RelayStatus19.Enabled = False
            RelayStatus19.Visible = False
            RelayTag19.Visible = False

            RelayStatus20.Enabled = False
            RelayStatus20.Visible = False
            RelayTag20.Visible = False

            RelayStatus21.Enabled = False
            RelayStatus21.Visible = False
            RelayTag21.Visible = False

            RelayStatus22.Enabled = False
            RelayStatus22.Visible = False
            RelayTag22.Visible = False

            RelayStatus23.Enabled = False
            RelayStatus23.Visible = False
            RelayTag23.Visible = False

            RelayStatus24.Enabled = False
            RelayStatus24.Visible = False
            RelayTag24.Visible = False

            RelayStatus25.Enabled = False
            RelayStatus25.Visible = False
            RelayTag25.Visible = False

            RelayStatus26.Enabled = False
            RelayStatus26.Visible = False
            RelayTag26.Visible = False

            RelayStatus27.Enabled = False
            RelayStatus27.Visible = False
            RelayTag27.Visible = False

            RelayStatus28.Enabled = False
            RelayStatus28.Visible = False
            RelayTag28.Visible = False

            RelayStatus29.Enabled = False
            RelayStatus29.Visible = False
            RelayTag29.Visible = False

            RelayStatus30.Enabled = False
            RelayStatus30.Visible = False
            RelayTag30.Visible = False

            RelayStatus31.Enabled = False
            RelayStatus31.Visible = False
            RelayTag31.Visible = False

            RelayStatus32.Enabled = False
            RelayStatus32.Visible = False
            RelayTag32.Visible = False

        End If

        ' Twenty-four-relay layout: ports A, B and C are locked as outputs, port D stays
        ' selectable per line, and a second chip address is shown.
        If Relay24.Checked Then
            ' Geometry for the tallest layout: RelayControl at 236 + 27 = 263 and a window height
            ' of 236 + 236 + 78 = 550, the same values the 32-relay block uses.
            GPIOConfiguration.Height = 236

            RelayControl.Location = New Point(218, 263)
            RelayControl.Height = GPIOConfiguration.Height
            Me.Height = RelayControl.Height + GPIOConfiguration.Height + 78

            ' All port labels are shown, and the port D read button is shown because port D lines
            ' may be set as inputs here. The port A read button stays hidden since port A is fully
            ' locked.
            GPIOBValue.Visible = True
            PortBLabel.Visible = True
            PortCLabel.Visible = True
            PortDLabel.Visible = True
            ReadGPIOD.Visible = True

            ' Each B line is shown, disabled and written as Output in a group of four assignments;
            ' the same lines are written again further down in this block with the same result.
            GPIOB0.Enabled = False
            GPIOB0.Visible = True
            GPIOB0Tag.Visible = True
            GPIOB0.Text = "Output"
            GPIOB1.Enabled = False
            GPIOB1.Visible = True
            GPIOB1Tag.Visible = True
            GPIOB1.Text = "Output"
            GPIOB2.Enabled = False
            GPIOB2.Visible = True
            GPIOB2Tag.Visible = True
            GPIOB2.Text = "Output"
            GPIOB3.Enabled = False
            GPIOB3.Visible = True
            GPIOB3Tag.Visible = True
            GPIOB3.Text = "Output"
            GPIOB4.Enabled = False
            GPIOB4.Visible = True
            GPIOB4Tag.Visible = True
            GPIOB4.Text = "Output"
            GPIOB5.Enabled = False
            GPIOB5.Visible = True
            GPIOB5Tag.Visible = True
            GPIOB5.Text = "Output"
            GPIOB6.Enabled = False
            GPIOB6.Visible = True
            GPIOB6Tag.Visible = True
            GPIOB6.Text = "Output"
            GPIOB7.Enabled = False
            GPIOB7.Visible = True
            GPIOB7Tag.Visible = True
            GPIOB7.Text = "Output"

            ' Port C is handled like port B: visible, disabled and forced to Output.
            GPIOC0.Enabled = False
            GPIOC0.Visible = True
            GPIOC0Tag.Visible = True
            GPIOC0.Text = "Output"
            GPIOC1.Enabled = False
            GPIOC1.Visible = True
            GPIOC1Tag.Visible = True
            GPIOC1.Text = "Output"
            GPIOC2.Enabled = False
            GPIOC2.Visible = True
            GPIOC2Tag.Visible = True
            GPIOC2.Text = "Output"
            GPIOC3.Enabled = False
            GPIOC3.Visible = True
            GPIOC3Tag.Visible = True
            GPIOC3.Text = "Output"
            GPIOC4.Enabled = False
            GPIOC4.Visible = True
            GPIOC4Tag.Visible = True
            GPIOC4.Text = "Output"
            GPIOC5.Enabled = False
            GPIOC5.Visible = True
            GPIOC5Tag.Visible = True
            GPIOC5.Text = "Output"
            GPIOC6.Enabled = False
            GPIOC6.Visible = True
            GPIOC6Tag.Visible = True
            GPIOC6.Text = "Output"
            GPIOC7.Enabled = False
            GPIOC7.Visible = True
            GPIOC7Tag.Visible = True
            GPIOC7.Text = "Output"

            ' Port D lines are shown and enabled without touching their Text, so the user's
            ' per-line choice survives and decides relays 25 to 32 below.
            GPIOD0.Enabled = True
            GPIOD0.Visible = True
            GPIOD0Tag.Visible = True
            GPIOD1.Enabled = True
            GPIOD1.Visible = True
            GPIOD1Tag.Visible = True
            GPIOD2.Enabled = True
            GPIOD2.Visible = True
            GPIOD2Tag.Visible = True
            GPIOD3.Enabled = True
            GPIOD3.Visible = True
            GPIOD3Tag.Visible = True
            GPIOD4.Enabled = True
            GPIOD4.Visible = True
            GPIOD4Tag.Visible = True
            GPIOD5.Enabled = True
            GPIOD5.Visible = True
            GPIOD5Tag.Visible = True
            GPIOD6.Enabled = True
            GPIOD6.Visible = True
            GPIOD6Tag.Visible = True
            GPIOD7.Enabled = True
            GPIOD7.Visible = True
            GPIOD7Tag.Visible = True

            ' A step of 2 is applied to the address selector at the end of the method, so from an
            ' even value the selector moves only between even values.
            AddressIncrement = 2

            ' Caption for the two-chip layout, replacing the default or the 16-line caption.
            Driver.Text = "Dual MCP23017 Driver"


            ' The second address and its label are shown; its value is set to Address + 1 after
            ' all blocks have run.
            Label2.Visible = True
            Address2.Visible = True

            ' Odd addresses 33, 35, 37 and 39 are moved down by one so the pair Address, Address2
            ' starts on an even value. Example: 35 becomes 34, Address2 later becomes 35, and with
            ' the step of 2 the next values are 36 and 38. Values other than these four odd ones
            ' are left as they are.
            If Address.Value = 33 Then
                Address.Value = 32
            End If

            If Address.Value = 35 Then
                Address.Value = 34
            End If

            If Address.Value = 37 Then
                Address.Value = 36
            End If

            If Address.Value = 39 Then
                Address.Value = 38
            End If

            ' The C and D value labels are shown here; the port B value label was already shown at
            ' the start of this block.
            GPIOCValue.Visible = True
            GPIODValue.Visible = True

            PortBLabel.Visible = True
            PortCLabel.Visible = True
            PortDLabel.Visible = True

            ' Port A is locked as outputs as in the 8 and 16-relay layouts.
            GPIOA0.Text = "Output"
            GPIOA0.Enabled = False
            GPIOA1.Text = "Output"
            GPIOA1.Enabled = False
            GPIOA2.Text = "Output"
            GPIOA2.Enabled = False
            GPIOA3.Text = "Output"
            GPIOA3.Enabled = False
            GPIOA4.Text = "Output"
            GPIOA4.Enabled = False
            GPIOA5.Text = "Output"
            GPIOA5.Enabled = False
            GPIOA6.Text = "Output"
            GPIOA6.Enabled = False
            GPIOA7.Text = "Output"
            GPIOA7.Enabled = False

            GPIOB0.Text = "Output"
            GPIOB0.Enabled = False
            GPIOB1.Text = "Output"
            GPIOB1.Enabled = False
            GPIOB2.Text = "Output"
            GPIOB2.Enabled = False
            GPIOB3.Text = "Output"
            GPIOB3.Enabled = False
            GPIOB4.Text = "Output"
            GPIOB4.Enabled = False
            GPIOB5.Text = "Output"
            GPIOB5.Enabled = False
            GPIOB6.Text = "Output"
            GPIOB6.Enabled = False
            GPIOB7.Text = "Output"
            GPIOB7.Enabled = False

            ' Relays 1 to 24 cover ports A, B and C, all locked as outputs, so they are shown
            ' without checks.
            RelayStatus1.Enabled = True
            RelayStatus1.Visible = True
            RelayTag1.Visible = True

            RelayStatus2.Enabled = True
            RelayStatus2.Visible = True
            RelayTag2.Visible = True

            RelayStatus3.Enabled = True
            RelayStatus3.Visible = True
            RelayTag3.Visible = True

            RelayStatus4.Enabled = True
            RelayStatus4.Visible = True
            RelayTag4.Visible = True

            RelayStatus5.Enabled = True
            RelayStatus5.Visible = True
            RelayTag5.Visible = True

            RelayStatus6.Enabled = True
            RelayStatus6.Visible = True
            RelayTag6.Visible = True

            RelayStatus7.Enabled = True
            RelayStatus7.Visible = True
            RelayTag7.Visible = True

            RelayStatus8.Enabled = True
            RelayStatus8.Visible = True
            RelayTag8.Visible = True

            RelayStatus9.Enabled = True
            RelayStatus9.Visible = True
            RelayTag9.Visible = True

            RelayStatus10.Enabled = True
            RelayStatus10.Visible = True
            RelayTag10.Visible = True

            RelayStatus11.Enabled = True
            RelayStatus11.Visible = True
            RelayTag11.Visible = True

            RelayStatus12.Enabled = True
            RelayStatus12.Visible = True
            RelayTag12.Visible = True

            RelayStatus13.Enabled = True
            RelayStatus13.Visible = True
            RelayTag13.Visible = True

            RelayStatus14.Enabled = True
            RelayStatus14.Visible = True
            RelayTag14.Visible = True

            RelayStatus15.Enabled = True
            RelayStatus15.Visible = True
            RelayTag15.Visible = True

            RelayStatus16.Enabled = True
            RelayStatus16.Visible = True
            RelayTag16.Visible = True

            RelayStatus17.Enabled = True
            RelayStatus17.Visible = True
            RelayTag17.Visible = True

            RelayStatus18.Enabled = True
            RelayStatus18.Visible = True
            RelayTag18.Visible = True

            RelayStatus19.Enabled = True
            RelayStatus19.Visible = True
            RelayTag19.Visible = True

            RelayStatus20.Enabled = True
            RelayStatus20.Visible = True
            RelayTag20.Visible = True

            RelayStatus21.Enabled = True
            RelayStatus21.Visible = True
            RelayTag21.Visible = True

            RelayStatus22.Enabled = True
            RelayStatus22.Visible = True
            RelayTag22.Visible = True

            RelayStatus23.Enabled = True
            RelayStatus23.Visible = True
            RelayTag23.Visible = True

            RelayStatus24.Enabled = True
            RelayStatus24.Visible = True
            RelayTag24.Visible = True

            ' Relays 25 to 32 follow lines D0 to D7. Their tags are numbered within port D, 1 to
            ' 8, rather than by relay number, and an input hides the status control as in the
            ' one-relay layout. Example: GPIOD0 set to Input hides RelayStatus25 and tags it Input
            ' 1.
            If GPIOD0.Text = "Output" Then
                RelayStatus25.Enabled = True
                RelayStatus25.Visible = True
                RelayTag25.Visible = True
                RelayTag25.Text = "Output 1"
            Else
                RelayStatus25.Enabled = False
                RelayStatus25.Visible = False
                RelayTag25.Visible = True
                RelayTag25.Text = "Input 1"
            End If

            If GPIOD1.Text = "Output" Then
                RelayStatus26.Enabled = True
                RelayStatus26.Visible = True
                RelayTag26.Visible = True
                RelayTag26.Text = "Output 2"
            Else
                RelayStatus26.Enabled = False
                RelayStatus26.Visible = False
                RelayTag26.Visible = True
                RelayTag26.Text = "Input 2"
            End If

            If GPIOD2.Text = "Output" Then
                RelayStatus27.Enabled = True
                RelayStatus27.Visible = True
                RelayTag27.Visible = True
                RelayTag27.Text = "Output 3"
            Else
                RelayStatus27.Enabled = False
                RelayStatus27.Visible = False
                RelayTag27.Visible = True
                RelayTag27.Text = "Input 3"
            End If

            If GPIOD3.Text = "Output" Then
                RelayStatus28.Enabled = True
                RelayStatus28.Visible = True
                RelayTag28.Visible = True
                RelayTag28.Text = "Output 4"
            Else
                RelayStatus28.Enabled = False
                RelayStatus28.Visible = False
                RelayTag28.Visible = True
                RelayTag28.Text = "Input 4"
            End If

            If GPIOD4.Text = "Output" Then
                RelayStatus29.Enabled = True
                RelayStatus29.Visible = True
                RelayTag29.Visible = True
                RelayTag29.Text = "Output 5"
            Else
                RelayStatus29.Enabled = False
                RelayStatus29.Visible = False
                RelayTag29.Visible = True
                RelayTag29.Text = "Input 5"
            End If

            If GPIOD5.Text = "Output" Then
                RelayStatus30.Enabled = True
                RelayStatus30.Visible = True
                RelayTag30.Visible = True
                RelayTag30.Text = "Output 6"
            Else
                RelayStatus30.Enabled = False
                RelayStatus30.Visible = False
                RelayTag30.Visible = True
                RelayTag30.Text = "Input 6"
            End If

            If GPIOD6.Text = "Output" Then
                RelayStatus31.Enabled = True
                RelayStatus31.Visible = True
                RelayTag31.Visible = True
                RelayTag31.Text = "Output 7"
            Else
                RelayStatus31.Enabled = False
                RelayStatus31.Visible = False
                RelayTag31.Visible = True
                RelayTag31.Text = "Input 7"
            End If

            If GPIOD7.Text = "Output" Then
                RelayStatus32.Enabled = True
                RelayStatus32.Visible = True
                RelayTag32.Visible = True
                RelayTag32.Text = "Output 8"
            Else
                RelayStatus32.Enabled = False
                RelayStatus32.Visible = False
                RelayTag32.Visible = True
                RelayTag32.Text = "Input 8"
            End If


        End If


        ' Thirty-two-relay layout: all four ports are locked as outputs, both addresses are shown,
        ' and every relay is shown and enabled.
        If Relay32.Checked Then
            ' Same heights and position as the 24-relay layout, so the window is again 236 + 236 +
            ' 78 = 550 high.
            GPIOConfiguration.Height = 236

            RelayControl.Location = New Point(218, 263)
            RelayControl.Height = GPIOConfiguration.Height
            Me.Height = RelayControl.Height + GPIOConfiguration.Height + 78

            ' All three extra value labels and port labels are shown. Neither read button is made
            ' visible, so both stay hidden from the reset.
            GPIOBValue.Visible = True
            GPIOCValue.Visible = True
            GPIODValue.Visible = True

            PortBLabel.Visible = True
            PortCLabel.Visible = True
            PortDLabel.Visible = True

            ' Ports B and C are shown and locked as outputs exactly as in the 24-relay layout.
            GPIOB0.Enabled = False
            GPIOB0.Visible = True
            GPIOB0Tag.Visible = True
            GPIOB0.Text = "Output"
            GPIOB1.Enabled = False
            GPIOB1.Visible = True
            GPIOB1Tag.Visible = True
            GPIOB1.Text = "Output"
            GPIOB2.Enabled = False
            GPIOB2.Visible = True
            GPIOB2Tag.Visible = True
            GPIOB2.Text = "Output"
            GPIOB3.Enabled = False
            GPIOB3.Visible = True
            GPIOB3Tag.Visible = True
            GPIOB3.Text = "Output"
            GPIOB4.Enabled = False
            GPIOB4.Visible = True
            GPIOB4Tag.Visible = True
            GPIOB4.Text = "Output"
            GPIOB5.Enabled = False
            GPIOB5.Visible = True
            GPIOB5Tag.Visible = True
            GPIOB5.Text = "Output"
            GPIOB6.Enabled = False
            GPIOB6.Visible = True
            GPIOB6Tag.Visible = True
            GPIOB6.Text = "Output"
            GPIOB7.Enabled = False
            GPIOB7.Visible = True
            GPIOB7Tag.Visible = True
            GPIOB7.Text = "Output"

            GPIOC0.Enabled = False
            GPIOC0.Visible = True
            GPIOC0Tag.Visible = True
            GPIOC0.Text = "Output"
            GPIOC1.Enabled = False
            GPIOC1.Visible = True
            GPIOC1Tag.Visible = True
            GPIOC1.Text = "Output"
            GPIOC2.Enabled = False
            GPIOC2.Visible = True
            GPIOC2Tag.Visible = True
            GPIOC2.Text = "Output"
            GPIOC3.Enabled = False
            GPIOC3.Visible = True
            GPIOC3Tag.Visible = True
            GPIOC3.Text = "Output"
            GPIOC4.Enabled = False
            GPIOC4.Visible = True
            GPIOC4Tag.Visible = True
            GPIOC4.Text = "Output"
            GPIOC5.Enabled = False
            GPIOC5.Visible = True
            GPIOC5Tag.Visible = True
            GPIOC5.Text = "Output"
            GPIOC6.Enabled = False
            GPIOC6.Visible = True
            GPIOC6Tag.Visible = True
            GPIOC6.Text = "Output"
            GPIOC7.Enabled = False
            GPIOC7.Visible = True
            GPIOC7Tag.Visible = True
            GPIOC7.Text = "Output"

            ' Unlike the 24-relay layout, port D lines are also disabled and forced to Output, so
            ' no line on this board can be chosen as an input.
            GPIOD0.Enabled = False
            GPIOD0.Visible = True
            GPIOD0Tag.Visible = True
            GPIOD0.Text = "Output"
            GPIOD1.Enabled = False
            GPIOD1.Visible = True
            GPIOD1Tag.Visible = True
            GPIOD1.Text = "Output"
            GPIOD2.Enabled = False
            GPIOD2.Visible = True
            GPIOD2Tag.Visible = True
            GPIOD2.Text = "Output"
            GPIOD3.Enabled = False
            GPIOD3.Visible = True
            GPIOD3Tag.Visible = True
            GPIOD3.Text = "Output"
            GPIOD4.Enabled = False
            GPIOD4.Visible = True
            GPIOD4Tag.Visible = True
            GPIOD4.Text = "Output"
            GPIOD5.Enabled = False
            GPIOD5.Visible = True
            GPIOD5Tag.Visible = True
            GPIOD5.Text = "Output"
            GPIOD6.Enabled = False
            GPIOD6.Visible = True
            GPIOD6Tag.Visible = True
            GPIOD6.Text = "Output"
            GPIOD7.Enabled = False
            GPIOD7.Visible = True
            GPIOD7Tag.Visible = True
            GPIOD7.Text = "Output"


            ' Same address step and caption as the 24-relay layout.
            AddressIncrement = 2
            Driver.Text = "Dual MCP23017 Driver"


            Label2.Visible = True
            Address2.Visible = True

            ' Same odd-to-even adjustment as the 24-relay block. Example: 39 becomes 38, and
            ' Address2 becomes 39 at the end of the method.
            If Address.Value = 33 Then
                Address.Value = 32
            End If

            If Address.Value = 35 Then
                Address.Value = 34
            End If

            If Address.Value = 37 Then
                Address.Value = 36
            End If

            If Address.Value = 39 Then
                Address.Value = 38
            End If

            ' Ports A and B are written as locked outputs; B was already set that way at the start
            ' of this block, so the second pass changes nothing.
            GPIOA0.Text = "Output"
            GPIOA0.Enabled = False
            GPIOA1.Text = "Output"
            GPIOA1.Enabled = False
            GPIOA2.Text = "Output"
            GPIOA2.Enabled = False
            GPIOA3.Text = "Output"
            GPIOA3.Enabled = False
            GPIOA4.Text = "Output"
            GPIOA4.Enabled = False
            GPIOA5.Text = "Output"
            GPIOA5.Enabled = False
            GPIOA6.Text = "Output"
            GPIOA6.Enabled = False
            GPIOA7.Text = "Output"
            GPIOA7.Enabled = False

            GPIOB0.Text = "Output"
            GPIOB0.Enabled = False
            GPIOB1.Text = "Output"
            GPIOB1.Enabled = False
            GPIOB2.Text = "Output"
            GPIOB2.Enabled = False
            GPIOB3.Text = "Output"
            GPIOB3.Enabled = False
            GPIOB4.Text = "Output"
            GPIOB4.Enabled = False
            GPIOB5.Text = "Output"
            GPIOB5.Enabled = False
            GPIOB6.Text = "Output"
            GPIOB6.Enabled = False
            GPIOB7.Text = "Output"
            GPIOB7.Enabled = False

            ' All 32 relays are shown and enabled with no per-line checks, since every line is
            ' locked as an output.
            RelayStatus1.Enabled = True
            RelayStatus1.Visible = True
            RelayTag1.Visible = True

            RelayStatus2.Enabled = True
            RelayStatus2.Visible = True
            RelayTag2.Visible = True

            RelayStatus3.Enabled = True
            RelayStatus3.Visible = True
            RelayTag3.Visible = True

            RelayStatus4.Enabled = True
            RelayStatus4.Visible = True
            RelayTag4.Visible = True

            RelayStatus5.Enabled = True
            RelayStatus5.Visible = True
            RelayTag5.Visible = True

            RelayStatus6.Enabled = True
            RelayStatus6.Visible = True
            RelayTag6.Visible = True

            RelayStatus7.Enabled = True
            RelayStatus7.Visible = True
            RelayTag7.Visible = True

            RelayStatus8.Enabled = True
            RelayStatus8.Visible = True
            RelayTag8.Visible = True

            RelayStatus9.Enabled = True
            RelayStatus9.Visible = True
            RelayTag9.Visible = True

            RelayStatus10.Enabled = True
            RelayStatus10.Visible = True
            RelayTag10.Visible = True

            RelayStatus11.Enabled = True
            RelayStatus11.Visible = True
            RelayTag11.Visible = True

            RelayStatus12.Enabled = True
            RelayStatus12.Visible = True
            RelayTag12.Visible = True

            RelayStatus13.Enabled = True
            RelayStatus13.Visible = True
            RelayTag13.Visible = True

            RelayStatus14.Enabled = True
            RelayStatus14.Visible = True
            RelayTag14.Visible = True

            RelayStatus15.Enabled = True
            RelayStatus15.Visible = True
            RelayTag15.Visible = True

            RelayStatus16.Enabled = True
            RelayStatus16.Visible = True
            RelayTag16.Visible = True

            RelayStatus17.Enabled = True
            RelayStatus17.Visible = True
            RelayTag17.Visible = True

            RelayStatus18.Enabled = True
            RelayStatus18.Visible = True
            RelayTag18.Visible = True

            RelayStatus19.Enabled = True
            RelayStatus19.Visible = True
            RelayTag19.Visible = True

            RelayStatus20.Enabled = True
            RelayStatus20.Visible = True
            RelayTag20.Visible = True

            RelayStatus21.Enabled = True
            RelayStatus21.Visible = True
            RelayTag21.Visible = True

            RelayStatus22.Enabled = True
            RelayStatus22.Visible = True
            RelayTag22.Visible = True

            RelayStatus23.Enabled = True
            RelayStatus23.Visible = True
            RelayTag23.Visible = True

            RelayStatus24.Enabled = True
            RelayStatus24.Visible = True
            RelayTag24.Visible = True

            RelayStatus25.Enabled = True
            RelayStatus25.Visible = True
            RelayTag25.Visible = True

            RelayStatus26.Enabled = True
            RelayStatus26.Visible = True
            RelayTag26.Visible = True

            RelayStatus27.Enabled = True
            RelayStatus27.Visible = True
            RelayTag27.Visible = True

            RelayStatus28.Enabled = True
            RelayStatus28.Visible = True
            RelayTag28.Visible = True

            RelayStatus29.Enabled = True
            RelayStatus29.Visible = True
            RelayTag29.Visible = True

            RelayStatus30.Enabled = True
            RelayStatus30.Visible = True
            RelayTag30.Visible = True

            RelayStatus31.Enabled = True
            RelayStatus31.Visible = True
            RelayTag31.Visible = True

            RelayStatus32.Enabled = True
            RelayStatus32.Visible = True
            RelayTag32.Visible = True

        End If

        ' Applies the step chosen by the blocks: 1 by default, 2 for the two-chip layouts. The
        ' step affects only later changes to the selector; the current value was already adjusted
        ' by the blocks above.
        Address.Increment = AddressIncrement
        ' Address2 always follows Address by one, also in single-chip layouts where it is hidden.
        ' Example: Address 36 gives Address2 37.
        Address2.Value = Address.Value + 1

        ' The port values are computed only after every layout block has run, so any state these
        ' functions read from the controls already reflects the forced outputs and visibility set
        ' above. Each result is stored in its form field before its label is written.
        GPIOA = BinaryCalculatorA()
        ' The label shows the decimal value, three spaces, then the string
        ' NCDLib.Math.DecToBinaryStringStandard returns for the same value; the calculator
        ' function is called again for each part instead of reading GPIOA.
        GPIOAValue.Text = BinaryCalculatorA.ToString & "   " & NCDLib.Math.DecToBinaryStringStandard(BinaryCalculatorA())

        ' Ports B, C and D are computed and written even when their labels are hidden, so the
        ' GPIOB to GPIOD fields are refreshed on every call whatever the board size.
        GPIOB = BinaryCalculatorB()
        GPIOBValue.Text = BinaryCalculatorB.ToString & "   " & NCDLib.Math.DecToBinaryStringStandard(BinaryCalculatorB())

        GPIOC = BinaryCalculatorC()
        GPIOCValue.Text = BinaryCalculatorC.ToString & "   " & NCDLib.Math.DecToBinaryStringStandard(BinaryCalculatorC())

        GPIOD = BinaryCalculatorD()
        GPIODValue.Text = BinaryCalculatorD.ToString & "   " & NCDLib.Math.DecToBinaryStringStandard(BinaryCalculatorD())

        ' PortA to PortD are a second set of fields, filled from PortABinary to PortDBinary and
        ' shown on the port labels in the same value-plus-string format.
        PortA = PortABinary()
        PortALabel.Text = PortABinary.ToString & "   " & NCDLib.Math.DecToBinaryStringStandard(PortABinary())

        PortB = PortBBinary()
        PortBLabel.Text = PortBBinary.ToString & "   " & NCDLib.Math.DecToBinaryStringStandard(PortBBinary())

        PortC = PortCBinary()
        PortCLabel.Text = PortCBinary.ToString & "   " & NCDLib.Math.DecToBinaryStringStandard(PortCBinary())

        PortD = PortDBinary()
        PortDLabel.Text = PortDBinary.ToString & "   " & NCDLib.Math.DecToBinaryStringStandard(PortDBinary())

        ' While FormLoading is True the method only adjusts the form and never calls RelayDriver;
        ' after loading, every refresh ends with a RelayDriver call, made after all the fields
        ' above have been updated.
        If FormLoading = False Then
            RelayDriver()
        End If

    End Sub

End Class
