' Translates between the text labels of ten relay and GPIO driver types and byte codes, and labels
' individual addresses of an external FRAM memory map. EnumerateDriverTypeString and
' DriverSelection are inverses over codes 1 to 10, so a label turned into a code and back returns
' the same text. Any unmatched label gives 0, which DriverSelection turns into "None".
' EnumerateNumberOfRelaysString reads the same label set for a relay count. GetDescription works
' from the address alone, choosing a region by range and then splitting the offset into record
' number and field.
Partial Public Class NCDLib

    Partial Class Enterprise

        Partial Class ProXR

            Partial Class Menu

                ''' <summary>
                ''' Labels must match the literals exactly, as written in DriverSelection, or the
                ''' result falls through to 0.
                ''' </summary>
                Public Shared Function EnumerateDriverTypeString(ByVal Input As String) As Byte

                    If Input = "PCA9536 4-Channel Driver" Then
                        Return 1
                    ElseIf Input = "MCP23008 8-Channel GPIO" Then
                        Return 2
                    ElseIf Input = "MCP23008 1-Channel Driver + 7 GPIO" Then
                        Return 3
                    ElseIf Input = "MCP23008 2-Channel Driver + 6 GPIO" Then
                        Return 4
                    ElseIf Input = "MCP23008 4-Channel Driver + 4 GPIO" Then
                        Return 5
                    ElseIf Input = "MCP23008 8-Channel Driver" Then
                        Return 6
                    ElseIf Input = "MCP23017 16-Channel 8-Input + 8 GPIO" Then
                        Return 7
                    ElseIf Input = "MCP23017 8-Channel Driver + 8 GPIO" Then
                        Return 8
                    ElseIf Input = "MCP23017 12-Channel Driver + 4 GPIO" Then
                        Return 9
                    ElseIf Input = "MCP23017 16-Channel Driver" Then
                        Return 10
                    Else
                        Return 0
                    End If

                End Function

                ''' <summary>
                ''' Any byte outside 1 to 10, including 0 from an unmatched label, gives "None".
                ''' </summary>
                Public Shared Function DriverSelection(ByVal Input As Byte) As String

                    If Input = 1 Then
                        Return "PCA9536 4-Channel Driver"
                    ElseIf Input = 2 Then
                        Return "MCP23008 8-Channel GPIO"
                    ElseIf Input = 3 Then
                        Return "MCP23008 1-Channel Driver + 7 GPIO"
                    ElseIf Input = 4 Then
                        Return "MCP23008 2-Channel Driver + 6 GPIO"
                    ElseIf Input = 5 Then
                        Return "MCP23008 4-Channel Driver + 4 GPIO"
                    ElseIf Input = 6 Then
                        Return "MCP23008 8-Channel Driver"
                    ElseIf Input = 7 Then
                        Return "MCP23017 16-Channel 8-Input + 8 GPIO"
                    ElseIf Input = 8 Then
                        Return "MCP23017 8-Channel Driver + 8 GPIO"
                    ElseIf Input = 9 Then
                        Return "MCP23017 12-Channel Driver + 4 GPIO"
                    ElseIf Input = 10 Then
                        Return "MCP23017 16-Channel Driver"
                    Else
                        Return "None"
                    End If

                End Function


                ''' <summary>
                ''' Both GPIO-only labels and unknown labels return 0, so a 0 here cannot tell a
                ''' board without relays from an unrecognised label.
                ''' </summary>
                Public Shared Function EnumerateNumberOfRelaysString(ByVal Input As String) As Byte

                    If Input = "PCA9536 4-Channel Driver" Then
                        Return 4
                    ElseIf Input = "MCP23008 1-Channel Driver + 7 GPIO" Then
                        Return 1
                    ElseIf Input = "MCP23008 2-Channel Driver + 6 GPIO" Then
                        Return 2
                    ElseIf Input = "MCP23008 4-Channel Driver + 4 GPIO" Then
                        Return 4
                    ElseIf Input = "MCP23008 8-Channel Driver" Then
                        Return 8
                    ElseIf Input = "MCP23008 8-Channel GPIO" Then
                        Return 0
                    ElseIf Input = "MCP23017 16-Channel 8-Input + 8 GPIO" Then
                        Return 0
                    ElseIf Input = "MCP23017 8-Channel Driver + 8 GPIO" Then
                        Return 8
                    ElseIf Input = "MCP23017 12-Channel Driver + 4 GPIO" Then
                        Return 12
                    ElseIf Input = "MCP23017 16-Channel Driver" Then
                        Return 16
                    Else
                        Return 0
                    End If

                End Function

                ''' <summary>
                ''' The label of one external FRAM address, for the Description column of the memory
                ''' maps. The relay tables give each I2C port 16 bytes, two per bank 1 to 8; a timer
                ''' or limiter takes 16 bytes, a macro 64 (eight lines of eight) and a bit trigger 48.
                ''' An address outside the map gives "".
                ''' </summary>
                Public Shared Function GetDescription(ByVal Address As Integer) As String
                    Select Case Address
                        ' Each 256-byte table holds 16 ports of 16 bytes. Address 300 gives Table
                        ' 1 and Offset 44, so Port 3, Bank 7 (44 Mod 16 = 12, 12 \ 2 + 1), and the
                        ' even offset picks Parts(2): "Relay Record: Port 3 Bank 7 Driver Type".
                        Case 0 To 1023, 2576 To 2831
                            ' The power-up status at 2576 has the relay request table's layout.
                            Dim Table As Integer = Address \ 256
                            Dim Offset As Integer = Address Mod 256
                            If Address >= 2576 Then
                                ' Without this, Address \ 256 would be 10 and Names(10) would be
                                ' out of range.
                                Table = 4
                                Offset = Address - 2576
                            End If
                            Dim Names() As String = {"Relay Request", "Relay Record", "Relay Address", "Relay Actual", "Relay Power-Up Status"}
                            ' Each table takes two consecutive entries: the even-offset byte uses
                            ' Parts(Table * 2) and the odd one uses Parts(Table * 2 + 1).
                            Dim Parts() As String = {"Relays 9-16", "Relays 1-8", "Driver Type", "Number of Relays", "I2C Address", "GPIO", "Relays 9-16", "Relays 1-8", "Relays 9-16", "Relays 1-8"}
                            Return Names(Table) & ": Port " & (Offset \ 16 + 1) & " Bank " & ((Offset Mod 16) \ 2 + 1) & " " & Parts(Table * 2 + Offset Mod 2)
                        Case 1024 To 1039
                            ' Numbered from 1, so 1024 is "Error Flags 1" and 1039 is "Error Flags
                            ' 16".
                            Return "Error Flags " & (Address - 1023)
                        Case 1040 To 1551
                            ' The 512 bytes hold 32 timers. Address 1061 has Offset 21 Mod 16 = 5,
                            ' giving "Timer 2: Running Hours". Offsets 8 to 15 become "Command
                            ' Byte 1" to "Command Byte 8".
                            Dim Offset As Integer = (Address - 1040) Mod 16
                            Dim Parts() As String = {"Options (Bit 7 Auto Start, Bit 6 Auto Restart, Bit 0 Pause)", "Hours", "Minutes", "Quarter Seconds", "Running Hours", "Running Minutes", "Running Quarter Seconds", "Command Length"}
                            Return "Timer " & ((Address - 1040) \ 16 + 1) & ": " & If(Offset < 8, Parts(Offset), "Command Byte " & (Offset - 7))
                        Case 1552 To 2575, 3600 To 4623
                            ' Macros 17 to 32 lie exactly 2048 bytes after macros 1 to 16.
                            Dim Offset As Integer = (Address - 1552) Mod 2048
                            Dim Macro As Integer = Offset \ 64 + 1 + If(Address >= 3600, 16, 0)
                            Return "Macro " & Macro & ": Line " & ((Offset Mod 64) \ 8 + 1) & " Byte " & (Offset Mod 8 + 1)
                        Case 3088 To 3599
                            Dim Parts() As String = {"Actual Value MSB", "Actual Value LSB", "Last Value MSB", "Last Value LSB", "Limiter Type", "Resolution", "Byte 6", "Byte 7", "Byte 8", "Lower Limit MSB", "Lower Limit LSB", "Upper Limit MSB", "Upper Limit LSB", "Lower Event Macro", "Mid Event Macro", "Upper Event Macro"}
                            ' The 512 bytes hold 32 limiters of 16 fields. Address 3105 gives
                            ' "Limiter 2: Resolution" (offset 17 Mod 16 = 1, wait: 17 Mod 16 = 1
                            ' is "Actual Value LSB"), while offset 5 within any limiter is
                            ' "Resolution".
                            Return "Limiter " & ((Address - 3088) \ 16 + 1) & ": " & Parts((Address - 3088) Mod 16)
                        Case 4624 To 5007
                            Dim Offset As Integer = (Address - 4624) Mod 48
                            ' These byte numbers start at 0, unlike the other regions. The later
                            ' tests override the earlier ones, so offset 20 ends as "Logic 5" and
                            ' offset 40 as "Macro 9".
                            Dim Part As String = "Byte " & Offset
                            If Offset = 10 Then Part = "I2C Data Input Port"
                            If Offset = 11 Then Part = "Input Reference"
                            If Offset >= 16 Then Part = "Logic " & (Offset - 15)
                            If Offset >= 32 Then Part = "Macro " & (Offset - 31)
                            ' The 384 bytes hold 8 bit triggers.
                            Return "Bit Trigger " & ((Address - 4624) \ 48 + 1) & ": " & Part
                        Case 5776 To 5791
                            ' Four counters of four bytes each. Address 5783 gives "Number Counter
                            ' 2: Byte 4".
                            Return "Number Counter " & ((Address - 5776) \ 4 + 1) & ": Byte " & ((Address - 5776) Mod 4 + 1)
                        Case Else
                            ' This includes the unlabelled gaps 2832 to 3087 and 5008 to 5775, as
                            ' well as anything negative or above 5791.
                            Return ""
                    End Select
                End Function

            End Class

        End Class

    End Class

End Class
