' Scans the I2C buses of a controller and lists the device addresses found, with one list box and
' one scan button per port. On load the form shows enough list and button pairs for the port count
' in I2CPorts and starts Timer1. The timer's first tick stops the timer and scans every port from
' 1 up to that count. The per-port buttons and the scan-all button all go through BusScanner,
' which disables that port's button, refills its list with hex-formatted addresses and enables the
' button again. The caller must set NCDComponent1 and I2CPorts before the form loads, because the
' first scan starts without further input.
Imports NCDEnterprise

Public Class frmI2CQuickScanner

    ''' <summary>
    ''' Controller handed to every scan call. It has to be assigned before Load, since the timer
    ''' started there scans all ports on its first tick.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Port count, typed as Object. Load compares it numerically and the scan loops convert it with
    ''' CInt, so it must hold a value convertible to an integer. If it is Nothing, every threshold
    ''' test in Load is False and CInt gives 0, so no port is scanned.
    ''' </summary>
    Public I2CPorts As Object
    ''' <summary>
    ''' When True, only port 1 uses NCDLib.I2CBasic.Scan instead of the Enterprise scan. Ports 2 to
    ''' 16 ignore this flag.
    ''' </summary>
    Public I2CBasic As Boolean = False
    Public formloading As Boolean = True

    ''' <summary>
    ''' Reveals the port controls and then arms the one-shot initial scan.
    ''' </summary>
    Private Sub frmI2CQuickScanner_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The thresholds add up from one test to the next. For example, a count of 8 passes the
        ' tests for 2, 4 and 8, which shows ports 2 to 8. A count of 6 passes only 2 and 4, so it
        ' shows ports 2 to 4.
        If I2CPorts >= 2 Then
            ' The note becomes visible exactly when a second port is shown.
            MuxNote.Visible = True
            I2CList2.Visible = True
            BusScan2.Visible = True
        End If
        If I2CPorts >= 4 Then
            I2CList3.Visible = True
            BusScan3.Visible = True
            I2CList4.Visible = True
            BusScan4.Visible = True
        End If
        If I2CPorts >= 8 Then
            I2CList5.Visible = True
            BusScan5.Visible = True
            I2CList6.Visible = True
            BusScan6.Visible = True
            I2CList7.Visible = True
            BusScan7.Visible = True
            I2CList8.Visible = True
            BusScan8.Visible = True
        End If
        If I2CPorts >= 16 Then
            I2CList9.Visible = True
            BusScan9.Visible = True
            I2CList10.Visible = True
            BusScan10.Visible = True
            I2CList11.Visible = True
            BusScan11.Visible = True
            I2CList12.Visible = True
            BusScan12.Visible = True
            I2CList13.Visible = True
            BusScan13.Visible = True
            I2CList14.Visible = True
            BusScan14.Visible = True
            I2CList15.Visible = True
            BusScan15.Visible = True
            I2CList16.Visible = True
            BusScan16.Visible = True
        End If

        ' A WinForms timer ticks from the message loop, so the first scan runs after Load has
        ' returned rather than inside it.
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Scans one port on the calling thread and shows its results in that port's list. The form
    ''' does not process other messages until the Scan call returns. A port number outside 1 to 16
    ''' matches no Case, so nothing is scanned and the form is only repainted.
    ''' </summary>
    Public Sub BusScanner(ByVal I2CPort As Integer)

        Select Case I2CPort
            Case 1
                ' The button stays disabled for the whole scan and is re-enabled only after the
                ' list has been updated.
                BusScan1.Enabled = False
                Dim I2CAddressList As Byte()
                ' Port 1 is the only case that checks I2CBasic and can take the basic scan path.
                If I2CBasic = True Then
                    I2CAddressList = NCDLib.I2CBasic.Scan(NCDComponent1)
                Else
                    ' The literal 1 passed here equals I2CPort in this case.
                    I2CAddressList = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, 1)
                End If
                ' If the scan returns Nothing, the previous results stay on screen. The list is
                ' cleared only when an array comes back, so an empty array empties the list.
                If I2CAddressList IsNot Nothing Then
                    I2CList.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        ' Each address is shown as two spaces, then the &H prefix, then the hex
                        ' string from DecToHexString.
                        I2CList.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan1.Enabled = True
            Case 2
                BusScan2.Enabled = False
                ' Cases 2 to 16 repeat case 1 with their own button and list. They pass I2CPort
                ' straight through and always use the Enterprise scan.
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList2.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList2.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan2.Enabled = True
            Case 3
                BusScan3.Enabled = False
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList3.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList3.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan3.Enabled = True
            Case 4
                BusScan4.Enabled = False
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList4.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList4.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan4.Enabled = True
            Case 5
                BusScan5.Enabled = False
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList5.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList5.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan5.Enabled = True
            Case 6
                BusScan6.Enabled = False
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList6.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList6.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan6.Enabled = True
            Case 7
                BusScan7.Enabled = False
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList7.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList7.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan7.Enabled = True
            Case 8
                BusScan8.Enabled = False
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList8.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList8.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan8.Enabled = True
            Case 9
                BusScan9.Enabled = False
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList9.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList9.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan9.Enabled = True
            Case 10
                BusScan10.Enabled = False
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList10.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList10.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan10.Enabled = True
            Case 11
                BusScan11.Enabled = False
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList11.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList11.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan11.Enabled = True
            Case 12
                BusScan12.Enabled = False
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList12.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList12.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan12.Enabled = True
            Case 13
                BusScan13.Enabled = False
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList13.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList13.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan13.Enabled = True
            Case 14
                BusScan14.Enabled = False
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList14.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList14.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan14.Enabled = True
            Case 15
                BusScan15.Enabled = False
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList15.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList15.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan15.Enabled = True
            Case 16
                BusScan16.Enabled = False
                Dim I2CAddressList As Byte() = NCDLib.Enterprise.Hardware.I2C.Scan(NCDComponent1, I2CPort)
                If I2CAddressList IsNot Nothing Then
                    I2CList16.Items.Clear()
                    For Each I2CAddress_loopVariable As Byte In I2CAddressList
                        Dim I2CAddress = I2CAddress_loopVariable
                        I2CList16.Items.Add("  &H" & NCDLib.Math.DecToHexString(I2CAddress))
                    Next
                End If
                BusScan16.Enabled = True
        End Select
        ' Refresh repaints the form right away. This matters when the scan-all button or the timer
        ' scans several ports in a row without returning to the message loop, because each list
        ' then appears as soon as its port finishes.
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Each port button handler only forwards its fixed port number to BusScanner.
    ''' </summary>
    Private Sub BusScan_Click(sender As Object, e As EventArgs) Handles BusScan1.Click
        BusScanner(1)
    End Sub

    Private Sub BusScan2_Click(sender As Object, e As EventArgs) Handles BusScan2.Click
        BusScanner(2)
    End Sub

    Private Sub BusScan3_Click(sender As Object, e As EventArgs) Handles BusScan3.Click
        BusScanner(3)
    End Sub

    Private Sub BusScan4_Click(sender As Object, e As EventArgs) Handles BusScan4.Click
        BusScanner(4)
    End Sub

    Private Sub BusScan5_Click(sender As Object, e As EventArgs) Handles BusScan5.Click
        BusScanner(5)
    End Sub

    Private Sub BusScan6_Click(sender As Object, e As EventArgs) Handles BusScan6.Click
        BusScanner(6)
    End Sub

    Private Sub BusScan7_Click(sender As Object, e As EventArgs) Handles BusScan7.Click
        BusScanner(7)
    End Sub

    Private Sub BusScan8_Click(sender As Object, e As EventArgs) Handles BusScan8.Click
        BusScanner(8)
    End Sub

    Private Sub BusScan9_Click(sender As Object, e As EventArgs) Handles BusScan9.Click
        BusScanner(9)
    End Sub

    Private Sub BusScan10_Click(sender As Object, e As EventArgs) Handles BusScan10.Click
        BusScanner(10)
    End Sub

    Private Sub BusScan11_Click(sender As Object, e As EventArgs) Handles BusScan11.Click
        BusScanner(11)
    End Sub

    Private Sub BusScan12_Click(sender As Object, e As EventArgs) Handles BusScan12.Click
        BusScanner(12)
    End Sub

    Private Sub BusScan13_Click(sender As Object, e As EventArgs) Handles BusScan13.Click
        BusScanner(13)
    End Sub

    Private Sub BusScan14_Click(sender As Object, e As EventArgs) Handles BusScan14.Click
        BusScanner(14)
    End Sub

    Private Sub BusScan15_Click(sender As Object, e As EventArgs) Handles BusScan15.Click
        BusScanner(15)
    End Sub

    Private Sub BusScan16_Click(sender As Object, e As EventArgs) Handles BusScan16.Click
        BusScanner(16)
    End Sub

    ''' <summary>
    ''' Scans the ports one after another, and each scan blocks until it finishes.
    ''' </summary>
    Private Sub BusScanAll_Click(sender As Object, e As EventArgs) Handles BusScanAll.Click

        ' The upper bound comes from CInt(I2CPorts) and not from the visible controls. A count of
        ' 0 runs no iterations.
        For I2CB As Integer = 1 To CInt(I2CPorts)
            BusScanner(I2CB)
        Next

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Stopping the timer before scanning turns it into a one-shot trigger, so the automatic
        ' scan happens once per form load.
        Timer1.Stop()
        ' This is the same loop as the scan-all button, so the initial view matches what pressing
        ' that button would show.
        For I2CB As Integer = 1 To CInt(I2CPorts)
            BusScanner(I2CB)
        Next

    End Sub
End Class
