''' <summary>
''' Members this part's callers use that no other file holds.
''' </summary>
Partial Public Class NCDLib

    ''' <summary>
    ''' Reads unframed bytes, as a radio modem answers an AT command ("OK" and a carriage return),
    ''' until none arrives within the read timeout. Returns Nothing when nothing came.
    ''' </summary>
    Public Shared Function ReadBytesRAW(ByRef ncdObj As NCDController) As Byte()
        Dim Received As New List(Of Byte)
        Dim B As Integer = ncdObj.ReadByte()
        While B <> -1
            Received.Add(CByte(B))
            B = ncdObj.ReadByte()
        End While
        If Received.Count = 0 Then Return Nothing
        Return Received.ToArray()
    End Function

End Class
