Partial Public Class NCDLib

    Partial Class Enterprise

        Partial Class ProXR

            Partial Class Menu

                ''' <summary>
                ''' Each name must be spelled identically here, in DriverSelection and in
                ''' EnumerateNumberOfRelaysString, or the mapping stops round-tripping between name
                ''' and code.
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
                        ' Unknown text, an empty string or Nothing (Visual Basic compares Nothing
                        ' as an empty string) gives 0. This includes "None", so DriverSelection(0)
                        ' maps back to 0.
                        Return 0
                    End If

                End Function

                ''' <summary>
                ''' This is the inverse of EnumerateDriverTypeString for codes 1 to 10, so
                ''' DriverSelection(7) gives the name that EnumerateDriverTypeString turns back into
                ''' 7.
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
                        ' Code 0 and any value from 11 to 255 give "None".
                        Return "None"
                    End If

                End Function


                ''' <summary>
                ''' A result of 0 does not mean the name is unknown. The GPIO-only drivers below
                ''' also give 0.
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
                        ' This entry has GPIO only, so it offers no relay channels even though its
                        ' code is 2.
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

            End Class

        End Class

    End Class

End Class
