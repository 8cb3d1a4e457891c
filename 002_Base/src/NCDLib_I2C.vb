' Drives I2C transfers through a controller by wrapping each transaction in an &HBC frame. On top
' of that it builds an MCP3428 driver and a raw-to-units converter. Write and Read turn a 7-bit
' address into the bus address byte, send the frame, and apply the same error-package check as the
' Hardware I2C class, recording the result in the private I2CError. The MCP3428 flow has three
' steps. SetChannelResolutionGain (or Setup_Channel) writes the configuration byte, Read_Channel
' fetches the conversion, and RealWorldDisplay scales the raw count. The resolution and gain
' passed to each step must agree, because no call reads the chip's setting back.
Imports System.IO.Ports
Imports System.Math
Imports System.Timers
Imports System.Net.Mail
Imports NCDEnterprise
Imports NCDEnterprise.NCDController
Partial Public Class NCDLib
    Public Class I2C
        ''' <summary>
        ''' Write and Read clear it at the start of each call and then set "NO DATA RECEIVED" or an
        ''' error text. Being Private, it is reachable only from this class and its nested classes.
        ''' </summary>
        Private Shared I2CError As String = ""
        ''' <summary>
        ''' Sends &amp;HBD and the port number with no status check. The reply is returned exactly
        ''' as read, including Nothing.
        ''' </summary>
        Public Shared Function SetI2CPort(ByRef ncdObj As NCDController, I2C_Port As Integer) As Byte()
            Dim Data(1) As Byte
            Data(0) = &HBD
            Data(1) = I2C_Port
            WriteBytesAPI(ncdObj, True, Data)
            Dim ReadBuffer() As Byte
            ReadBuffer = ReadUnknownNumberOfBytesAPI(ncdObj, True)
            Return ReadBuffer
        End Function
        ''' <summary>
        ''' Sends the same &amp;HBD frame with 0 as the second byte; the reply is returned
        ''' unchecked.
        ''' </summary>
        Public Shared Function ReadI2CPortSelection(ByRef ncdObj As NCDController) As Byte()
            Dim Data(1) As Byte
            Data(0) = &HBD
            Data(1) = &H0
            WriteBytesAPI(ncdObj, True, Data)
            Dim ReadBuffer() As Byte
            ReadBuffer = ReadUnknownNumberOfBytesAPI(ncdObj, True)
            Return ReadBuffer
        End Function
        ''' <summary>
        ''' The frame is &amp;HBC, I2C_Port + 50, TotalBytes + 1, the address byte, the data bytes,
        ''' and then a closing 0. The third byte counts the address byte plus the data bytes.
        ''' Example: port 1, address &amp;H68 and data &amp;H10 send &amp;HBC, 51, 2, &amp;HD0,
        ''' &amp;H10, 0.
        ''' </summary>
        Public Shared Function Write(ByRef ncdObj As NCDController, I2C_Port As Integer, Address As Integer, ParamArray TXDAT() As Byte) As Byte()
            Dim N_Port As Integer = I2C_Port + 50
            ' Doubling moves the 7-bit address into the upper bits and leaves the low read/write
            ' bit at 0, which is the I2C write direction. For example, &H68 becomes &HD0.
            Dim N_Address_W As Integer = Address * 2
            Dim TotalBytes As Integer = TXDAT.Length
            Dim StopBytes As Integer = &H0
            Dim Data(TotalBytes + 3 + 1) As Byte
            I2CError = ""
            Data(0) = &HBC
            Data(1) = N_Port
            Data(2) = TotalBytes + 1
            Data(3) = N_Address_W
            ' The closing byte is set before the data loop runs. The loop fills only indices 4 to
            ' TotalBytes + 3, so it never overwrites that byte.
            Data(TotalBytes + 4) = StopBytes
            For x As Integer = 0 To TotalBytes - 1
                Data(x + 4) = TXDAT(x)
            Next
            WriteBytesAPI(ncdObj, True, Data)
            Dim ReadBuffer() As Byte
            ReadBuffer = ReadUnknownNumberOfBytesAPI(ncdObj, True)
            If Not ReadBuffer Is Nothing Then
                ' Same error-package test as the Hardware I2C class: 4, &HBC and &H43 in bytes 0,
                ' 1 and 4, then bytes 2 and 3 choose the message. A pair that matches nothing
                ' leaves the generic heading.
                If ReadBuffer(0) = 4 Then
                    If ReadBuffer(1) = &HBC Then
                        If ReadBuffer(4) = &H43 Then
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
        ''' The frame is &amp;HBC, I2C_Port + 50, 1, the address with the read bit set, and RXBytes
        ''' as the last byte. The 1 counts the address byte, the only byte sent to the device.
        ''' Example: port 0, address &amp;H68 and 2 bytes send &amp;HBC, 50, 1, &amp;HD1, 2.
        ''' </summary>
        Public Shared Function Read(ByRef ncdObj As NCDController, I2C_Port As Integer, Address As Integer, RXBytes As Integer) As Byte()
            Dim N_Port As Integer = I2C_Port + 50
            Dim N_Address_R As Integer = Address * 2 + 1
            Dim TotalBytes As Integer = 0
            Dim StopBytes As Integer = RXBytes
            ' TotalBytes is always 0 here, so the array holds exactly five bytes while keeping the
            ' same layout expressions as Write.
            Dim Data(TotalBytes + 3 + 1) As Byte
            I2CError = ""
            Data(0) = &HBC
            Data(1) = N_Port
            Data(2) = TotalBytes + 1
            Data(3) = N_Address_R
            Data(TotalBytes + 4) = StopBytes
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
        Public Class Device
            ''' <summary>
            ''' Multiplies Raw by a step chosen per type and resolution and divides by the amplifier
            ''' gain, 2 ^ Gain, using Decimal. Type must
            ''' match one of the strings exactly; any other type returns an empty string. A
            ''' Resolution outside 0..2 leaves the step at 0, so the readout is 0.
            ''' </summary>
            Public Shared Function RealWorldDisplay(Raw As Long, Type As String, Resolution As Integer, Gain As Integer) As String
                ' Type is printed on every call, before any match is tried.
                Debug.Print(">>>>>>>>>>>>>>>>>>>>>TYPE:")
                Debug.Print(Type)
                If Type = "4-20mA" Then
                    Dim NBR As Decimal
                    If Resolution = 0 Then NBR = 0.0107
                    If Resolution = 1 Then NBR = 0.0027
                    If Resolution = 2 Then NBR = 0.00068
                    ' Example: Raw 2048 at resolution 1 and gain 1 gives 2048 * 0.0027 = 5.5296,
                    ' and dividing by 2 ^ 1 gives 2.7648 mA. 2 ^ Gain is a Double, so it is
                    ' converted to Decimal before the division.
                    Dim Readout As Decimal = Decimal.Divide(Decimal.Multiply(CType(Raw, Decimal), NBR), CDec(2 ^ Gain))
                    Return Readout.ToString + " mA"
                End If
                If Type = "0-20mA" Then
                    Dim NBR As Decimal
                    If Resolution = 0 Then NBR = 0.0107
                    If Resolution = 1 Then NBR = 0.0027
                    If Resolution = 2 Then NBR = 0.00068
                    Dim Readout As Decimal = Decimal.Divide(Decimal.Multiply(CType(Raw, Decimal), NBR), CDec(2 ^ Gain))
                    Return Readout.ToString + " mA"
                End If
                ' The 0-40mA steps are about twice the 0-20mA ones, so the same raw count reads
                ' roughly double.
                If Type = "0-40mA" Then
                    Dim NBR As Decimal
                    If Resolution = 0 Then NBR = 0.0216
                    If Resolution = 1 Then NBR = 0.0054
                    If Resolution = 2 Then NBR = 0.00134
                    Dim Readout As Decimal = Decimal.Divide(Decimal.Multiply(CType(Raw, Decimal), NBR), CDec(2 ^ Gain))
                    Return Readout.ToString + " mA"
                End If
                ' The volt types end in " V" with a space, just as the current types end in " mA".
                If Type = "0-5V ADC" Then
                    Dim NBR As Decimal
                    If Resolution = 0 Then NBR = 0.0049
                    If Resolution = 1 Then NBR = 0.00122
                    If Resolution = 2 Then NBR = 0.00031
                    Dim Readout As Decimal = Decimal.Divide(Decimal.Multiply(CType(Raw, Decimal), NBR), CDec(2 ^ Gain))
                    Return Readout.ToString + " V"
                End If
                If Type = "0-10V ADC" Then
                    Dim NBR As Decimal
                    If Resolution = 0 Then NBR = 0.0098
                    If Resolution = 1 Then NBR = 0.00244
                    If Resolution = 2 Then NBR = 0.00061
                    Dim Readout As Decimal = Decimal.Divide(Decimal.Multiply(CType(Raw, Decimal), NBR), CDec(2 ^ Gain))
                    Return Readout.ToString + " V"
                End If
                If Type = "0-20V ADC" Then

                End If
                If Type = "0-24V ADC" Then

                End If
                Return ""
            End Function
        End Class
        Public Class Chip
            Public Class MCP3428
                ''' <summary>
                ''' Builds one MCP3428 configuration byte and sends it as the only data byte of
                ''' Write. Only upper bounds are checked, so a negative Channel, Resolution or Gain
                ''' matches no Case and adds 0, giving the same bits as 0. Write's reply is
                ''' discarded, so a failed write is not reported to the caller. Example: channel 1,
                ''' resolution 2 and gain 1 give &amp;H20 + &amp;H10 + &amp;H08 + &amp;H01 =
                ''' &amp;H39.
                ''' </summary>
                Public Shared Sub SetChannelResolutionGain(ByRef ncdObj As NCDController, Port As Integer, Address As Integer, Channel As Integer, Resolution As Integer, Gain As Integer)
                    '------------------------------------------------------------------------------------------------------------
                    'MCP3428 FROM MICROCHIP:
                    '---------------------------------------------
                    'SEE: http://ww1.microchip.com/downloads/en/DeviceDoc/22072b.pdf
                    'PAGE 18 - case 3.1 to 3.4
                    'See CONFIGURATION REGISTER BITS
                    'NOTE: UNBUFFERD I2C INITS BY SETTING #I2CBUFFERSIZE=0

                    'EXAMPLE: SETUP DESIRED CHANNEL AND THEN CALL MCP3428_READ
                    'EXAMPLE OF GRABBING A VALUE FROM THE MCP3428
                    'ret_val& = MCP3428_CHAN(0, 0, 0, 3)
                    'ret_val& = MCP3428_READ(0, 0, 0, 3)
                    '------------------------------------------------------------------------------------------------------------
                    If Channel > 3 Then

                        ' All three checks jump to the same label. It reports every bad parameter
                        ' at once and writes nothing to the chip.
                        GoTo INVALIDDATA
                    End If
                    If Resolution > 2 Then

                        GoTo INVALIDDATA
                    End If
                    If Gain > 3 Then

                        GoTo INVALIDDATA
                    End If
                    Dim C_S, R_S, GA_S, B1 As Integer
                    B1 = &H10              '(00010000) - SET TO ONE SHOT CONVERSION MODE AS DEFAULT
                    Select Case Channel 'MUST BE SHIFTED 5 BITS TO THE LEFT - LOOK AT THE DATA SHEET
                        Case 0 : C_S = &H0
                        Case 1 : C_S = &H20
                        Case 2 : C_S = &H40
                        Case 3 : C_S = &H60
                    End Select
                    'RESOLUTION SETTING:
                    Select Case Resolution
                        Case 0 : R_S = &H0
                        Case 1 : R_S = &H4
                        Case 2 : R_S = &H8
                    End Select
                    Select Case Gain
                        Case 0 : GA_S = &H0
                        Case 1 : GA_S = &H1
                        Case 2 : GA_S = &H2
                        Case 3 : GA_S = &H3
                    End Select
                    Dim TheValue As Integer
                    ' The four fields occupy separate bits (channel in bits 5-6, the &H10 bit,
                    ' resolution in bits 2-3, gain in bits 0-1), so adding them gives the same
                    ' result as OR-ing them.
                    TheValue = C_S + B1 + R_S + GA_S
                    ' TheValue is narrowed to Byte to fill the ParamArray of Write.
                    Write(ncdObj, Port, Address, TheValue)
                    Exit Sub
INVALIDDATA:
                    Debug.Print("---------------------------------------------------")
                    Debug.Print("ERROR: MCP3428 Invalid Parameters")
                    If Channel > 3 Then Debug.Print("ERROR: MCP3428 Invalid Channel")
                    If Resolution > 2 Then Debug.Print("ERROR: MCP3428 Invalid Resolution")
                    If Gain > 3 Then Debug.Print("ERROR: MCP3428 Invalid Gain")
                    Debug.Print("---------------------------------------------------")
                End Sub
                ''' <summary>
                ''' Passes all its arguments unchanged to SetChannelResolutionGain.
                ''' </summary>
                Public Shared Sub Setup_Channel(ByRef ncdObj As NCDController, Port As Integer, Address As Integer, Channel As Integer, Resolution As Integer, Gain As Integer)
                    SetChannelResolutionGain(ncdObj, Port, Address, Channel, Resolution, Gain)
                End Sub
                ''' <summary>
                ''' Requests 2 bytes but expects a 3-byte reply, and skips its first byte. The
                ''' channel read is the one most recently written by SetChannelResolutionGain. It
                ''' returns -1 when Read gives Nothing or a reply of any other length.
                ''' </summary>
                Public Shared Function Read_Channel(ByRef ncdObj As NCDController, Port As Integer, Address As Integer, Channel As Integer, Resolution As Integer, Gain As Integer)
                    '------------------------------------------------------------------------------------------------------------
                    'MCP3428 FROM MICROCHIP:
                    '---------------------------------------------
                    'SEE: http://ww1.microchip.com/downloads/en/DeviceDoc/22072b.pdf
                    'PAGE 18 - case 3.1 to 3.4
                    'See CONFIGURATION REGISTER BITS
                    'NOTE: UNBUFFERD I2C INITS BY SETTING #I2CBUFFERSIZE=0

                    'EXAMPLE: SETUP DESIRED CHANNEL AND THEN CALL MCP3428_READ
                    'EXAMPLE OF GRABBING A VALUE FROM THE MCP3428
                    'ret_val& = MCP3428_CHAN(0, 0, 0, 3)
                    'ret_val& = MCP3428_READ(0, 0, 0, 3)
                    '------------------------------------------------------------------------------------------------------------

                    If Resolution = 2 Then
                        'WAIT FOR CONVERSION TO COMPLETE BEFORE READING IF USING 16-BIT MODE:
                        ncdObj.Sleep(66)
                    End If
                    Dim ReadBuffer() As Byte
                    ReadBuffer = Read(ncdObj, Port, Address, 2)
                    If Not ReadBuffer Is Nothing Then
                        If ReadBuffer.Length = 3 Then
                            Dim Readout As Long
                            ' At resolution 0 only the low 4 bits of the high byte count. Example:
                            ' reply bytes x, &H1A, &H2B give &HA * 256 + &H2B = 2603 at resolution
                            ' 0, and &H1A * 256 + &H2B = 6699 at the other resolutions.
                            If Resolution = 0 Then
                                'Only 4-Bits are good for Readout:
                                Readout = CType((ReadBuffer(1) And &HF) * 256 + ReadBuffer(2), Long)
                            Else
                                Readout = CType(ReadBuffer(1) * 256 + ReadBuffer(2), Long)
                            End If
                            Debug.Print(CStr(Readout))
                            Return Readout
                        Else
                            ' The jump reuses the -1 return below when the reply has the wrong
                            ' length.
                            GoTo ErrorOut
                        End If
                    Else
ErrorOut:
                        ' Both readout branches produce 0 or more, so a real reading can never
                        ' equal -1.
                        Return -1
                    End If
                End Function
            End Class
        End Class
    End Class
End Class
