' Sends I2C command frames to a controller through WriteBytesAPI and reads back a reply of unknown
' length. Each call clears the shared I2CError and builds a frame whose first byte selects the
' operation. It then runs the same check on the reply: a buffer that starts with 4 and &HBC and
' has &H43 as its fifth byte is treated as an error package, and bytes 2 and 3 choose the message.
' The buffer is returned unchanged either way, so a caller learns of failure only from I2CError or
' a Nothing result. Because I2CError is Shared and reset at the start of every call, read it after
' a call and before the next one; concurrent calls overwrite each other's status.
Imports System.IO.Ports
Imports System.Math
Imports System.Timers
Imports System.Net.Mail
Imports NCDEnterprise.NCDController
Imports NCDEnterprise
Partial Public Class NCDLib
    Partial Public Class Enterprise
        Public Class Hardware
            Public Class I2C
                ''' <summary>
                ''' Holds the outcome of the latest call. It is empty when the reply was not an
                ''' error package, "NO DATA RECEIVED" when nothing came back, and otherwise one of
                ''' the error texts set below.
                ''' </summary>
                Public Shared I2CError As String
                ''' <summary>
                ''' Sends &amp;HBF, Address, RXBytes and a fourth byte left at 0, with both integers
                ''' narrowed to Byte. Example: address &amp;H48 with 2 bytes sends &amp;HBF,
                ''' &amp;H48, &amp;H02, &amp;H00. The reply length is not compared with RXBytes.
                ''' </summary>
                Public Shared Function Read(ByRef ncdObj As NCDController, Address As Integer, RXBytes As Integer) As Byte()
                    Dim Data(3) As Byte
                    I2CError = ""
                    Data(0) = &HBF
                    Data(1) = Address
                    Data(2) = RXBytes
                    WriteBytesAPI(ncdObj, True, Data)
                    Dim ReadBuffer() As Byte
                    ReadBuffer = ReadUnknownNumberOfBytesAPI(ncdObj, True)
                    ' Only a Nothing reply is reported as "NO DATA RECEIVED". Any other buffer
                    ' reaches Return ReadBuffer, even one that holds a device error.
                    If Not ReadBuffer Is Nothing Then
                        ' All three marks must match: 4 in byte 0, &HBC in byte 1 and &H43 in byte
                        ' 4. Only then is I2CError set, first to the generic heading.
                        If ReadBuffer(0) = 4 Then
                            If ReadBuffer(1) = &HBC Then
                                If ReadBuffer(4) = &H43 Then
                                    I2CError = "I2C Read - Error Package:"
                                    ' The three checks are independent, and each needs an exact
                                    ' pair in bytes 2 and 3, such as &H5B followed by &HA4. If no
                                    ' pair matches, the caller sees the generic "Error Package"
                                    ' heading.
                                    If ReadBuffer(2) = &H5A Then
                                        If ReadBuffer(3) = &HA5 Then
                                            I2CError = "ERROR: I2C Device Did Not Acknowledge.  Make Sure the Correct I2C Port and Address are Selected.  Make Sure SDA and SCL lines are not reversed."
                                        End If
                                    End If
                                    If ReadBuffer(2) = &H5B Then
                                        If ReadBuffer(3) = &HA4 Then
                                            I2CError = "ERROR: Device took Tool Long to Respond."
                                        End If
                                    End If
                                    If ReadBuffer(2) = &H5C Then
                                        If ReadBuffer(3) = &HA3 Then
                                            I2CError = "ERROR: Count Not Set the Address of the Device."
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        Return ReadBuffer
                    Else
                        ' Nothing is returned so a caller can test the result directly; I2CError
                        ' gives the reason.
                        I2CError = "NO DATA RECEIVED"
                        Return Nothing
                    End If
                End Function
                ''' <summary>
                ''' The ParamArray lets callers pass data bytes inline. Data holds TotalBytes + 3
                ''' elements: &amp;HBE, Address, the data bytes, and a last byte left at 0. Example:
                ''' Write(obj, &amp;H20, 1, 2) sends &amp;HBE, &amp;H20, 1, 2, 0. An empty TXDAT
                ''' sends &amp;HBE, Address, 0.
                ''' </summary>
                Public Shared Function Write(ByRef ncdObj As NCDController, Address As Integer, ParamArray TXDAT() As Byte) As Byte()
                    Dim TotalBytes As Integer = TXDAT.Length
                    Dim Data(TotalBytes + 2) As Byte
                    I2CError = ""
                    Data(0) = &HBE
                    Data(1) = Address
                    For x As Integer = 0 To TotalBytes - 1
                        Data(x + 2) = TXDAT(x)
                    Next
                    WriteBytesAPI(ncdObj, True, Data)
                    ' After the frame is sent, it is echoed to the debug output in decimal, one
                    ' byte per line.
                    Debug.Print("-------------- I2C Write Command:")
                    For Each MByte In Data
                        Debug.Print(CStr(MByte))
                    Next
                    Debug.Print("-------------- END Command")
                    Dim ReadBuffer() As Byte
                    ReadBuffer = ReadUnknownNumberOfBytesAPI(ncdObj, True)
                    If Not ReadBuffer Is Nothing Then
                        If ReadBuffer(0) = 4 Then
                            If ReadBuffer(1) = &HBC Then
                                If ReadBuffer(4) = &H43 Then
                                    ' Only this call uses "Write" in the generic heading; the
                                    ' other calls say "Read".
                                    I2CError = "I2C Write - Error Package:"
                                    If ReadBuffer(2) = &H5A Then
                                        If ReadBuffer(3) = &HA5 Then
                                            I2CError = "ERROR: I2C Device Did Not Acknowledge.  Make Sure the Correct I2C Port and Address are Selected.  Make Sure SDA and SCL lines are not reversed."
                                        End If
                                    End If
                                    If ReadBuffer(2) = &H5B Then
                                        If ReadBuffer(3) = &HA4 Then
                                            I2CError = "ERROR: Device took Tool Long to Respond."
                                        End If
                                    End If
                                    If ReadBuffer(2) = &H5C Then
                                        If ReadBuffer(3) = &HA3 Then
                                            I2CError = "ERROR: Count Not Set the Address of the Device."
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        Return ReadBuffer
                    Else
                        I2CError = "NO DATA RECEIVED"
                        Return Nothing
                    End If
                End Function
                ''' <summary>
                ''' Sends five bytes: &amp;HBD, the port number, &amp;HC0 and two zeros, since
                ''' Data(4) is never assigned.
                ''' </summary>
                Public Shared Function Scan(ByRef ncdObj As NCDController, I2CPort As Integer) As Byte()
                    Dim Data(4) As Byte
                    I2CError = ""
                    ' NOTE: THIS WORKS BY SENDING 2-BYTES - 1ST BYTE = I2C PORT SELECTED, 2ND BYTE = SCAN COMMAND
                    ' THE DEVICE WILL RESPOND WITH:
                    'PORT STATUSES: 0 = PORT IS AVAILBLE ON MCP2300, 1 = THERE IS A FAULT, 2 = ALREADY IN USE
                    'BIT POSITION: PORT 1 = 0x01, 2 = 0x02, 3 = 0x04, 4 = 0x08, 5 = 0x10, 6 = 0x20, 7 = 0x40, 8 = 0x80, 9 = 0x100, 10 = 0x200, 11 = 0x400, 12 = 0x800, 13 = 0x1000, 14 = 0x2000, 15 = 0x4000, 16 = 0x8000
                    'DEVICE STATUSES: UP TO 128 DEVICES
                    Data(0) = &HBD
                    Data(1) = I2CPort
                    Data(2) = &HC0
                    Data(3) = &H0
                    WriteBytesAPI(ncdObj, True, Data)
                    Dim ReadBuffer() As Byte
                    ReadBuffer = ReadUnknownNumberOfBytesAPI(ncdObj, True)
                    ' The raw reply is printed before the error check, so an error package appears
                    ' here too. The Nothing guard stops the loop from running when no reply
                    ' arrived.
                    Debug.Print("-------------- I2C Scan Command:")
                    If Not ReadBuffer Is Nothing Then
                        For Each MByte In ReadBuffer
                            Debug.Print(CStr(MByte))
                        Next
                    End If
                    Debug.Print("-------------- END Command")
                    If Not ReadBuffer Is Nothing Then
                        If ReadBuffer(0) = 4 Then
                            If ReadBuffer(1) = &HBC Then
                                If ReadBuffer(4) = &H43 Then
                                    I2CError = "I2C Read - Error Package:"
                                    If ReadBuffer(2) = &H5A Then
                                        If ReadBuffer(3) = &HA5 Then
                                            I2CError = "ERROR: I2C Device Did Not Acknowledge.  Make Sure the Correct I2C Port and Address are Selected.  Make Sure SDA and SCL lines are not reversed."
                                        End If
                                    End If
                                    If ReadBuffer(2) = &H5B Then
                                        If ReadBuffer(3) = &HA4 Then
                                            I2CError = "ERROR: Device took Tool Long to Respond."
                                        End If
                                    End If
                                    If ReadBuffer(2) = &H5C Then
                                        If ReadBuffer(3) = &HA3 Then
                                            I2CError = "ERROR: Count Not Set the Address of the Device."
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        Return ReadBuffer
                    Else
                        I2CError = "NO DATA RECEIVED"
                        Return Nothing
                    End If
                End Function
                ''' <summary>
                ''' Sends the three-byte frame &amp;HBC, I2CPort, 0; the reply is checked and
                ''' returned as in Read.
                ''' </summary>
                Public Shared Function PortSet(ByRef ncdObj As NCDController, I2CPort As Integer) As Byte()
                    Dim Data(2) As Byte
                    I2CError = ""
                    Data(0) = &HBC
                    Data(1) = I2CPort
                    WriteBytesAPI(ncdObj, True, Data)
                    Dim ReadBuffer() As Byte
                    ReadBuffer = ReadUnknownNumberOfBytesAPI(ncdObj, True)
                    If Not ReadBuffer Is Nothing Then
                        If ReadBuffer(0) = 4 Then
                            If ReadBuffer(1) = &HBC Then
                                If ReadBuffer(4) = &H43 Then
                                    I2CError = "I2C Read - Error Package:"
                                    If ReadBuffer(2) = &H5A Then
                                        If ReadBuffer(3) = &HA5 Then
                                            I2CError = "ERROR: I2C Device Did Not Acknowledge.  Make Sure the Correct I2C Port and Address are Selected.  Make Sure SDA and SCL lines are not reversed."
                                        End If
                                    End If
                                    If ReadBuffer(2) = &H5B Then
                                        If ReadBuffer(3) = &HA4 Then
                                            I2CError = "ERROR: Device took Tool Long to Respond."
                                        End If
                                    End If
                                    If ReadBuffer(2) = &H5C Then
                                        If ReadBuffer(3) = &HA3 Then
                                            I2CError = "ERROR: Count Not Set the Address of the Device."
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        Return ReadBuffer
                    Else
                        I2CError = "NO DATA RECEIVED"
                        Return Nothing
                    End If
                End Function
                ''' <summary>
                ''' Sends &amp;HBC, &amp;HFF, 0, and the reply goes through the same error check as
                ''' the other calls.
                ''' </summary>
                Public Shared Function PortGet(ByRef ncdObj As NCDController, Address As Integer, RXBytes As Integer) As Byte()
                    Dim Data(2) As Byte
                    I2CError = ""
                    Data(0) = &HBC
                    Data(1) = &HFF
                    WriteBytesAPI(ncdObj, True, Data)
                    Dim ReadBuffer() As Byte
                    ReadBuffer = ReadUnknownNumberOfBytesAPI(ncdObj, True)
                    If Not ReadBuffer Is Nothing Then
                        If ReadBuffer(0) = 4 Then
                            If ReadBuffer(1) = &HBC Then
                                If ReadBuffer(4) = &H43 Then
                                    I2CError = "I2C Read - Error Package:"
                                    If ReadBuffer(2) = &H5A Then
                                        If ReadBuffer(3) = &HA5 Then
                                            I2CError = "ERROR: I2C Device Did Not Acknowledge.  Make Sure the Correct I2C Port and Address are Selected.  Make Sure SDA and SCL lines are not reversed."
                                        End If
                                    End If
                                    If ReadBuffer(2) = &H5B Then
                                        If ReadBuffer(3) = &HA4 Then
                                            I2CError = "ERROR: Device took Tool Long to Respond."
                                        End If
                                    End If
                                    If ReadBuffer(2) = &H5C Then
                                        If ReadBuffer(3) = &HA3 Then
                                            I2CError = "ERROR: Count Not Set the Address of the Device."
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        Return ReadBuffer
                    Else
                        I2CError = "NO DATA RECEIVED"
                        Return Nothing
                    End If
                End Function
            End Class
        End Class
    End Class
End Class
