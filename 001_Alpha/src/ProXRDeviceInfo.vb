''' <summary>
''' Holds one device's IP, port, MAC, description and firmware text. Parse fills these fields from a
''' comma-separated UTF-8 reply, and GetDescripation and ToString report them back without the port.
''' IsSameDevice matches devices on MAC alone.
''' </summary>
Public Class ProXRDeviceInfo
    Public Mac As String
    Public IP As String
    Public Port As Int32 = 2101
    Public DeviceInfo As String
    Public FirmwareVersion As String = "1.0"
    Public Shared Function ValidMacAddress(mac As String) As Boolean
        Return True
    End Function

    Public Function GetDescripation() As String()
        Return {IP, Mac, DeviceInfo, FirmwareVersion}
    End Function
    Public Function IsSameDevice(info As ProXRDeviceInfo) As Boolean
        Return Mac = info.Mac
    End Function
    Public Function Parse(data As Byte()) As Boolean

        Dim sucess As Boolean = False
        Dim strData As String = System.Text.Encoding.UTF8.GetString(data, 0, data.Length)
        Dim sp As String() = strData.Split(","c)
        ' In five-field replies the port comes third, between MAC and description. For example,
        ' "ip,mac,2101,info,fw" gives Port 2101.
        If sp.Length = 5 Then
            Try
                IP = sp(0)
                ' A non-numeric port throws here after IP is already set, so a False result can
                ' leave fields partly updated.
                Port = Int32.Parse(sp(2))
                Mac = sp(1)
                DeviceInfo = sp(3)
                FirmwareVersion = sp(4)
                sucess = True
            Catch
                sucess = False
            End Try

        ElseIf sp.Length = 6 Then
            Try
                IP = sp(0)
                Port = Int32.Parse(sp(2))
                Mac = sp(1)
                DeviceInfo = sp(3)
                FirmwareVersion = sp(4)
                sucess = True
            Catch
                sucess = False
            End Try
        Else
            Try
                IP = sp(0)
                ' Here the port is an optional suffix after a colon. For example, "host:2101"
                ' gives IP "host" and Port 2101.
                If sp(0).Contains(":") Then
                    Port = Int32.Parse(sp(0).Split(":"c)(1))
                    IP = sp(0).Split(":"c)(0)
                End If

                Mac = sp(1)
                DeviceInfo = sp(2)
                FirmwareVersion = sp(3)
                ' In this branch sucess is set to True only when a fifth field is exactly
                ' "---". Replies with fewer than five fields throw and are caught.
                If sp(4) = "---" Then
                    sucess = True
                End If
            Catch
                sucess = False
            End Try
        End If
        Return sucess
    End Function
    Public Overloads Function ToString() As String
        Dim str As String
        str = IP & "," & Mac & "," & DeviceInfo & "," & FirmwareVersion

        Return str
    End Function
End Class
