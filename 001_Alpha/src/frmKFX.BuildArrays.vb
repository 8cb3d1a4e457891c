' Collects the form's individually named members into ordered collections so that other code can
' reach them by position rather than by name. BuildArrays fills a transmit collection with sixteen
' entries, sixteen per-channel collections of nine entries each, a grid holding those sixteen
' collections, and a collection of eight LED entries. Channels run from 1 to 8. Every channel-wise
' collection lists channel 1 first, and within each channel puts the Closed (C) item before the
' Open (O) item. As a result, the same position means the same channel and state in both the
' transmit collection and the grid.
Partial Class frmKFX
    Inherits System.Windows.Forms.Form

#Region " Private Global Variables "

#End Region ' Private Global Variables 

#Region " Build Array Sub "

    ''' <summary>
    ''' This method only appends and nothing here clears the collections first. The positional
    ''' layout described below therefore holds only when each collection starts empty and this
    ''' method runs before any code indexes into them.
    ''' </summary>
    Public Sub BuildArrays()

        ' There are two entries per channel, the C entry followed by the O entry. Counting from
        ' one, channel n's C entry sits at position 2n-1 and its O entry at 2n. For channel 3 that
        ' is TX3C at position 5 and TX3O at position 6.
        BytesToTransmit.Add(TX1C)
        BytesToTransmit.Add(TX1O)
        BytesToTransmit.Add(TX2C)
        BytesToTransmit.Add(TX2O)
        BytesToTransmit.Add(TX3C)
        BytesToTransmit.Add(TX3O)
        BytesToTransmit.Add(TX4C)
        BytesToTransmit.Add(TX4O)
        BytesToTransmit.Add(TX5C)
        BytesToTransmit.Add(TX5O)
        BytesToTransmit.Add(TX6C)
        BytesToTransmit.Add(TX6O)
        BytesToTransmit.Add(TX7C)
        BytesToTransmit.Add(TX7O)
        BytesToTransmit.Add(TX8C)
        BytesToTransmit.Add(TX8O)

        ' Each channel gets a Closed and an Open collection of nine entries, added in suffix order
        ' 1 to 9, so the k-th entry is the item whose name ends in k. For example, the fourth
        ' entry of OutputChannel_6_Open is M6O4. The digit after M matches the channel, and C or O
        ' decides which of the pair receives the item.
        OutputChannel_1_Closed.Add(M1C1)
        OutputChannel_1_Closed.Add(M1C2)
        OutputChannel_1_Closed.Add(M1C3)
        OutputChannel_1_Closed.Add(M1C4)
        OutputChannel_1_Closed.Add(M1C5)
        OutputChannel_1_Closed.Add(M1C6)
        OutputChannel_1_Closed.Add(M1C7)
        OutputChannel_1_Closed.Add(M1C8)
        OutputChannel_1_Closed.Add(M1C9)

        OutputChannel_1_Open.Add(M1O1)
        OutputChannel_1_Open.Add(M1O2)
        OutputChannel_1_Open.Add(M1O3)
        OutputChannel_1_Open.Add(M1O4)
        OutputChannel_1_Open.Add(M1O5)
        OutputChannel_1_Open.Add(M1O6)
        OutputChannel_1_Open.Add(M1O7)
        OutputChannel_1_Open.Add(M1O8)
        OutputChannel_1_Open.Add(M1O9)

        OutputChannel_2_Closed.Add(M2C1)
        OutputChannel_2_Closed.Add(M2C2)
        OutputChannel_2_Closed.Add(M2C3)
        OutputChannel_2_Closed.Add(M2C4)
        OutputChannel_2_Closed.Add(M2C5)
        OutputChannel_2_Closed.Add(M2C6)
        OutputChannel_2_Closed.Add(M2C7)
        OutputChannel_2_Closed.Add(M2C8)
        OutputChannel_2_Closed.Add(M2C9)

        OutputChannel_2_Open.Add(M2O1)
        OutputChannel_2_Open.Add(M2O2)
        OutputChannel_2_Open.Add(M2O3)
        OutputChannel_2_Open.Add(M2O4)
        OutputChannel_2_Open.Add(M2O5)
        OutputChannel_2_Open.Add(M2O6)
        OutputChannel_2_Open.Add(M2O7)
        OutputChannel_2_Open.Add(M2O8)
        OutputChannel_2_Open.Add(M2O9)

        OutputChannel_3_Closed.Add(M3C1)
        OutputChannel_3_Closed.Add(M3C2)
        OutputChannel_3_Closed.Add(M3C3)
        OutputChannel_3_Closed.Add(M3C4)
        OutputChannel_3_Closed.Add(M3C5)
        OutputChannel_3_Closed.Add(M3C6)
        OutputChannel_3_Closed.Add(M3C7)
        OutputChannel_3_Closed.Add(M3C8)
        OutputChannel_3_Closed.Add(M3C9)

        OutputChannel_3_Open.Add(M3O1)
        OutputChannel_3_Open.Add(M3O2)
        OutputChannel_3_Open.Add(M3O3)
        OutputChannel_3_Open.Add(M3O4)
        OutputChannel_3_Open.Add(M3O5)
        OutputChannel_3_Open.Add(M3O6)
        OutputChannel_3_Open.Add(M3O7)
        OutputChannel_3_Open.Add(M3O8)
        OutputChannel_3_Open.Add(M3O9)

        OutputChannel_4_Closed.Add(M4C1)
        OutputChannel_4_Closed.Add(M4C2)
        OutputChannel_4_Closed.Add(M4C3)
        OutputChannel_4_Closed.Add(M4C4)
        OutputChannel_4_Closed.Add(M4C5)
        OutputChannel_4_Closed.Add(M4C6)
        OutputChannel_4_Closed.Add(M4C7)
        OutputChannel_4_Closed.Add(M4C8)
        OutputChannel_4_Closed.Add(M4C9)

        OutputChannel_4_Open.Add(M4O1)
        OutputChannel_4_Open.Add(M4O2)
        OutputChannel_4_Open.Add(M4O3)
        OutputChannel_4_Open.Add(M4O4)
        OutputChannel_4_Open.Add(M4O5)
        OutputChannel_4_Open.Add(M4O6)
        OutputChannel_4_Open.Add(M4O7)
        OutputChannel_4_Open.Add(M4O8)
        OutputChannel_4_Open.Add(M4O9)

        OutputChannel_5_Closed.Add(M5C1)
        OutputChannel_5_Closed.Add(M5C2)
        OutputChannel_5_Closed.Add(M5C3)
        OutputChannel_5_Closed.Add(M5C4)
        OutputChannel_5_Closed.Add(M5C5)
        OutputChannel_5_Closed.Add(M5C6)
        OutputChannel_5_Closed.Add(M5C7)
        OutputChannel_5_Closed.Add(M5C8)
        OutputChannel_5_Closed.Add(M5C9)

        OutputChannel_5_Open.Add(M5O1)
        OutputChannel_5_Open.Add(M5O2)
        OutputChannel_5_Open.Add(M5O3)
        OutputChannel_5_Open.Add(M5O4)
        OutputChannel_5_Open.Add(M5O5)
        OutputChannel_5_Open.Add(M5O6)
        OutputChannel_5_Open.Add(M5O7)
        OutputChannel_5_Open.Add(M5O8)
        OutputChannel_5_Open.Add(M5O9)

        OutputChannel_6_Closed.Add(M6C1)
        OutputChannel_6_Closed.Add(M6C2)
        OutputChannel_6_Closed.Add(M6C3)
        OutputChannel_6_Closed.Add(M6C4)
        OutputChannel_6_Closed.Add(M6C5)
        OutputChannel_6_Closed.Add(M6C6)
        OutputChannel_6_Closed.Add(M6C7)
        OutputChannel_6_Closed.Add(M6C8)
        OutputChannel_6_Closed.Add(M6C9)

        OutputChannel_6_Open.Add(M6O1)
        OutputChannel_6_Open.Add(M6O2)
        OutputChannel_6_Open.Add(M6O3)
        OutputChannel_6_Open.Add(M6O4)
        OutputChannel_6_Open.Add(M6O5)
        OutputChannel_6_Open.Add(M6O6)
        OutputChannel_6_Open.Add(M6O7)
        OutputChannel_6_Open.Add(M6O8)
        OutputChannel_6_Open.Add(M6O9)

        OutputChannel_7_Closed.Add(M7C1)
        OutputChannel_7_Closed.Add(M7C2)
        OutputChannel_7_Closed.Add(M7C3)
        OutputChannel_7_Closed.Add(M7C4)
        OutputChannel_7_Closed.Add(M7C5)
        OutputChannel_7_Closed.Add(M7C6)
        OutputChannel_7_Closed.Add(M7C7)
        OutputChannel_7_Closed.Add(M7C8)
        OutputChannel_7_Closed.Add(M7C9)

        OutputChannel_7_Open.Add(M7O1)
        OutputChannel_7_Open.Add(M7O2)
        OutputChannel_7_Open.Add(M7O3)
        OutputChannel_7_Open.Add(M7O4)
        OutputChannel_7_Open.Add(M7O5)
        OutputChannel_7_Open.Add(M7O6)
        OutputChannel_7_Open.Add(M7O7)
        OutputChannel_7_Open.Add(M7O8)
        OutputChannel_7_Open.Add(M7O9)

        OutputChannel_8_Closed.Add(M8C1)
        OutputChannel_8_Closed.Add(M8C2)
        OutputChannel_8_Closed.Add(M8C3)
        OutputChannel_8_Closed.Add(M8C4)
        OutputChannel_8_Closed.Add(M8C5)
        OutputChannel_8_Closed.Add(M8C6)
        OutputChannel_8_Closed.Add(M8C7)
        OutputChannel_8_Closed.Add(M8C8)
        OutputChannel_8_Closed.Add(M8C9)

        ' Channel 8 is the last. A further channel would need its own Closed/Open pair here, added
        ' to the grid below and matched by two transmit entries, so that positions stay aligned
        ' across all three.
        OutputChannel_8_Open.Add(M8O1)
        OutputChannel_8_Open.Add(M8O2)
        OutputChannel_8_Open.Add(M8O3)
        OutputChannel_8_Open.Add(M8O4)
        OutputChannel_8_Open.Add(M8O5)
        OutputChannel_8_Open.Add(M8O6)
        OutputChannel_8_Open.Add(M8O7)
        OutputChannel_8_Open.Add(M8O8)
        OutputChannel_8_Open.Add(M8O9)

        ' The grid takes the per-channel collections in the same channel-then-Closed/Open order
        ' used for BytesToTransmit, so one position selects matching entries in both. Position 6
        ' gives OutputChannel_3_Open here and TX3O there. A channel, state and item number resolve
        ' in two steps. For example, channel 2, Open, item 7 is the 4th grid entry, and then that
        ' collection's 7th entry, M2O7.
        OutputChannelGrid.Add(OutputChannel_1_Closed)
        OutputChannelGrid.Add(OutputChannel_1_Open)
        OutputChannelGrid.Add(OutputChannel_2_Closed)
        OutputChannelGrid.Add(OutputChannel_2_Open)
        OutputChannelGrid.Add(OutputChannel_3_Closed)
        OutputChannelGrid.Add(OutputChannel_3_Open)
        OutputChannelGrid.Add(OutputChannel_4_Closed)
        OutputChannelGrid.Add(OutputChannel_4_Open)
        OutputChannelGrid.Add(OutputChannel_5_Closed)
        OutputChannelGrid.Add(OutputChannel_5_Open)
        OutputChannelGrid.Add(OutputChannel_6_Closed)
        OutputChannelGrid.Add(OutputChannel_6_Open)
        OutputChannelGrid.Add(OutputChannel_7_Closed)
        OutputChannelGrid.Add(OutputChannel_7_Open)
        OutputChannelGrid.Add(OutputChannel_8_Closed)
        OutputChannelGrid.Add(OutputChannel_8_Open)

        ' There are eight entries, LED1 first through LED8 last, so position n holds LEDn. Unlike
        ' the paired collections above, there is one entry per number rather than a C/O pair.
        LEDs.Add(LED1)
        LEDs.Add(LED2)
        LEDs.Add(LED3)
        LEDs.Add(LED4)
        LEDs.Add(LED5)
        LEDs.Add(LED6)
        LEDs.Add(LED7)
        LEDs.Add(LED8)

    End Sub

#End Region ' Build Array Sub 

End Class
