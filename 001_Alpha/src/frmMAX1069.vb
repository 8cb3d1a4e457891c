''' <summary>
''' Polls a device at I2C address 55 on a timer and shows up to eight channel readings, one channel
''' per tick, each row holding a level control, a number and an error label. Timer1_Tick reads two
''' bytes and stores them in the row picked by ChannelCounter. It then advances the counter and,
''' when more than one channel is set, switches a PCA9547 multiplexer at &amp;H70 to that channel so
''' the next tick reads it. Channels sets how many rows the cycle covers, and RefreshUI shows just
''' that many rows. Polling starts on load and stops once the form is hidden.
''' </summary>
Public Class frmMAX1069
    ''' <summary>
    ''' Every bus read and multiplexer switch in this form is sent through this controller.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController

    Public formloading As Boolean = True
    ''' <summary>
    ''' One-based index of the row the next read is stored in; it also names the multiplexer channel
    ''' selected after each read, and is kept in 1 to Channels.Value by the wrap at the end of each
    ''' tick.
    ''' </summary>
    Public ChannelCounter As Integer = 1

    Private Sub frmMAX1069_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Each tick handles one channel, so a full pass over N channels takes N ticks.
        Timer1.Start()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim ReadArray As Byte()

        ' Reads two bytes from device 55, passing an empty byte array; the reply comes from
        ' whichever multiplexer channel the previous tick selected, or on the first tick whatever
        ' channel was already selected.
        ReadArray = NCDLib.I2CBasic.WriteRead(NCDComponent1, 55, 2, 0, New Byte() {})

        ' A null reply leaves the row untouched, and a reply of any other length than two marks it
        ' ERROR; counter values above 8 match no case, so that tick updates no row.
        Select Case ChannelCounter
            Case 1
                If ReadArray IsNot Nothing Then
                    If ReadArray.Length = 2 Then
                        ' Byte 0 and byte 1 go to MSBLSB14 in that order; the result drives the
                        ' level control and its text, and the empty error text clears any earlier
                        ' ERROR.
                        Level1.Value = NCDLib.Math.MSBLSB14(ReadArray(0), ReadArray(1))
                        ADC1.Text = Level1.Value.ToString
                        Error1.Text = ""
                    Else
                        Error1.Text = "ERROR"
                    End If

                End If
            Case 2
                If ReadArray IsNot Nothing Then
                    If ReadArray.Length = 2 Then
                        Level2.Value = NCDLib.Math.MSBLSB14(ReadArray(0), ReadArray(1))
                        ADC2.Text = Level2.Value.ToString
                        Error2.Text = ""
                    Else
                        Error2.Text = "ERROR"
                    End If
                End If
            Case 3
                If ReadArray IsNot Nothing Then
                    If ReadArray.Length = 2 Then
                        Level3.Value = NCDLib.Math.MSBLSB14(ReadArray(0), ReadArray(1))
                        ADC3.Text = Level3.Value.ToString
                        Error3.Text = ""
                    Else
                        Error3.Text = "ERROR"
                    End If
                End If
            Case 4
                If ReadArray IsNot Nothing Then
                    If ReadArray.Length = 2 Then
                        Level4.Value = NCDLib.Math.MSBLSB14(ReadArray(0), ReadArray(1))
                        ADC4.Text = Level4.Value.ToString
                        Error4.Text = ""
                    Else
                        Error4.Text = "ERROR"
                    End If
                End If
            Case 5
                If ReadArray IsNot Nothing Then
                    If ReadArray.Length = 2 Then
                        Level5.Value = NCDLib.Math.MSBLSB14(ReadArray(0), ReadArray(1))
                        ADC5.Text = Level5.Value.ToString
                        Error5.Text = ""
                    Else
                        Error5.Text = "ERROR"
                    End If
                End If

            Case 6
                If ReadArray IsNot Nothing Then
                    If ReadArray.Length = 2 Then
                        Level6.Value = NCDLib.Math.MSBLSB14(ReadArray(0), ReadArray(1))
                        ADC6.Text = Level6.Value.ToString
                        Error6.Text = ""
                    Else
                        Error6.Text = "ERROR"
                    End If
                End If

            Case 7
                If ReadArray IsNot Nothing Then
                    If ReadArray.Length = 2 Then
                        Level7.Value = NCDLib.Math.MSBLSB14(ReadArray(0), ReadArray(1))
                        ADC7.Text = Level7.Value.ToString
                        Error7.Text = ""
                    Else
                        Error7.Text = "ERROR"
                    End If
                End If

            Case 8
                If ReadArray IsNot Nothing Then
                    If ReadArray.Length = 2 Then
                        Level8.Value = NCDLib.Math.MSBLSB14(ReadArray(0), ReadArray(1))
                        ADC8.Text = Level8.Value.ToString
                        Error8.Text = ""
                    Else
                        Error8.Text = "ERROR"
                    End If
                End If

        End Select


        ' Advancing after the read lets the select below prepare the next tick; for example with
        ' Channels at 3, counter 3 becomes 4, exceeds 3 and wraps to 1. Lowering Channels below
        ' the counter wraps it the same way on the next tick.
        ChannelCounter += 1
        If ChannelCounter > Channels.Value Then ChannelCounter = 1

        ' With one channel no select is sent and the counter wraps from 2 back to 1 every tick, so
        ' each read comes from the same multiplexer channel.
        If Channels.Value > 1 Then
            Debug.Print("CHANNEL: " + ChannelCounter.ToString)
            NCDLib.I2CBasic.Chip.PCA9547.ChannelSelect(NCDComponent1, &H70, ChannelCounter)
        End If

        'Disable this timer if the faceplate is closed.
        If Me.Visible = False Then
            ' The Load handler is the only code here that starts the timer, so polling does not
            ' resume if the form is shown again.
            Timer1.Enabled = False
        End If

    End Sub

    Private Sub Channels_ValueChanged(sender As Object, e As EventArgs) Handles Channels.ValueChanged

        ' Only row visibility changes here; the polling cycle picks up the new count at its next
        ' wrap check.
        RefreshUI()

    End Sub

    ''' <summary>
    ''' Hides all eight rows first, then shows rows 1 through Channels.Value cumulatively, so
    ''' lowering the count from 5 to 2 hides rows 3 to 5; a value of 8 or more shows all eight, and
    ''' 0 or less shows none.
    ''' </summary>
    Public Sub RefreshUI()

        'Close all first.
        Label2.Visible = False
        Level1.Visible = False
        ADC1.Visible = False
        Error1.Visible = False

        Label3.Visible = False
        Level2.Visible = False
        ADC2.Visible = False
        Error2.Visible = False

        Label4.Visible = False
        Level3.Visible = False
        ADC3.Visible = False
        Error3.Visible = False

        Label5.Visible = False
        Level4.Visible = False
        ADC4.Visible = False
        Error4.Visible = False

        Label6.Visible = False
        Level5.Visible = False
        ADC5.Visible = False
        Error5.Visible = False

        Label7.Visible = False
        Level6.Visible = False
        ADC6.Visible = False
        Error6.Visible = False

        Label8.Visible = False
        Level7.Visible = False
        ADC7.Visible = False
        Error7.Visible = False

        Label9.Visible = False
        Level8.Visible = False
        ADC8.Visible = False
        Error8.Visible = False

        'Now open only the channels.
        If Channels.Value >= 1 Then
            ' Each row's label is numbered one above its channel: Label2 belongs to channel 1 and
            ' Label9 to channel 8.
            Label2.Visible = True
            Level1.Visible = True
            ADC1.Visible = True
            Error1.Visible = True

        End If

        If Channels.Value >= 2 Then
            Label3.Visible = True
            Level2.Visible = True
            ADC2.Visible = True
            Error2.Visible = True

        End If

        If Channels.Value >= 3 Then
            Label4.Visible = True
            Level3.Visible = True
            ADC3.Visible = True
            Error3.Visible = True

        End If

        If Channels.Value >= 4 Then
            Label5.Visible = True
            Level4.Visible = True
            ADC4.Visible = True
            Error4.Visible = True

        End If

        If Channels.Value >= 5 Then
            Label6.Visible = True
            Level5.Visible = True
            ADC5.Visible = True
            Error5.Visible = True

        End If

        If Channels.Value >= 6 Then
            Label7.Visible = True
            Level6.Visible = True
            ADC6.Visible = True
            Error6.Visible = True

        End If

        If Channels.Value >= 7 Then
            Label8.Visible = True
            Level7.Visible = True
            ADC7.Visible = True
            Error7.Visible = True

        End If

        If Channels.Value >= 8 Then
            Label9.Visible = True
            Level8.Visible = True
            ADC8.Visible = True
            Error8.Visible = True

        End If

    End Sub
End Class
