''' <summary>
''' A diagnostics form that reads a 14-byte status block from the controller and displays it: the
''' COM source, each COM's I2C port, a SetI2CPort debug value, the stored I2C speed, and six SSP
''' register bytes as binary strings. Each register field turns yellow when its text differs from a
''' fixed expected pattern. Three buttons send a port select, a port clear and a port init, and
''' their replies are discarded. NCDComponent1 must be assigned before any button is clicked.
''' </summary>
Public Class frmDiagnostics

    ''' <summary>
    ''' Every handler passes this controller to the library calls, so it must be set by whatever
    ''' opens the form.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController

    ''' <summary>
    ''' Stays True until the Load handler runs; nothing in this class reads it afterward.
    ''' </summary>
    Public FormLoading As Boolean = True

    Private Sub frmI2CChannelSelector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FormLoading = False
    End Sub

    Private Sub ReadPort_Click(sender As Object, e As EventArgs) Handles ReadPort.Click

        Dim DgbVariables As Byte()

        DgbVariables = NCDLib.Enterprise.System.Diagnostics.Read(NCDComponent1)

        ' A Nothing reply, or any length other than 14, skips every update, so the fields keep
        ' their previous text and colors.
        If (Not (DgbVariables Is Nothing)) Then

            If (DgbVariables.Length = 14) Then

                DataSource.Text = "Command Came from COM" & DgbVariables(0).ToString
                COM0_I2CPort.Text = "COM0 is Current Set to I2C Port " & DgbVariables(1).ToString
                COM1_I2CPort.Text = "COM1 is Current Set to I2C Port " & DgbVariables(2).ToString
                COM2_I2CPort.Text = "COM2 is Current Set to I2C Port " & DgbVariables(3).ToString

                SetI2CPort.Text = "Debug Variable SetI2CPort = " & DgbVariables(4).ToString

                ' The raw byte is shown first, then the text that LookupI2CSpeed returns for it.
                I2C_Speed_EEPROM.Text = DgbVariables(5).ToString & "      " & NCDLib.Enterprise.Setup.LookupI2CSpeed(DgbVariables(5))

                SSP1CON1.Text = NCDLib.Math.DecToBinaryStringStandard(DgbVariables(6))
                ' The comparison is against the library's string, so a byte of 40 (binary
                ' 00101000) shows white and any other value shows yellow.
                If (Not (SSP1CON1.Text = "00101000")) Then SSP1CON1.BackColor = System.Drawing.Color.Yellow Else SSP1CON1.BackColor = System.Drawing.Color.White
                SSP2CON1.Text = NCDLib.Math.DecToBinaryStringStandard(DgbVariables(7))
                If (Not (SSP2CON1.Text = "00101000")) Then SSP2CON1.BackColor = System.Drawing.Color.Yellow Else SSP2CON1.BackColor = System.Drawing.Color.White

                SSP1CON2.Text = NCDLib.Math.DecToBinaryStringStandard(DgbVariables(8))
                ' The expected CON2 pattern is 32, or 00100000.
                If (Not (SSP1CON2.Text = "00100000")) Then SSP1CON2.BackColor = System.Drawing.Color.Yellow Else SSP1CON2.BackColor = System.Drawing.Color.White
                SSP2CON2.Text = NCDLib.Math.DecToBinaryStringStandard(DgbVariables(9))
                If (Not (SSP2CON2.Text = "00100000")) Then SSP2CON2.BackColor = System.Drawing.Color.Yellow Else SSP2CON2.BackColor = System.Drawing.Color.White

                SSP1CON3.Text = NCDLib.Math.DecToBinaryStringStandard(DgbVariables(10))
                ' Both CON3 registers are expected to be zero.
                If (Not (SSP1CON3.Text = "00000000")) Then SSP1CON3.BackColor = System.Drawing.Color.Yellow Else SSP1CON3.BackColor = System.Drawing.Color.White
                SSP2CON3.Text = NCDLib.Math.DecToBinaryStringStandard(DgbVariables(11))
                If (Not (SSP2CON3.Text = "00000000")) Then SSP2CON3.BackColor = System.Drawing.Color.Yellow Else SSP2CON3.BackColor = System.Drawing.Color.White

                SSP1STAT.Text = NCDLib.Math.DecToBinaryStringStandard(DgbVariables(12))
                ' The expected STAT pattern is 8, or 00001000.
                If (Not (SSP1STAT.Text = "00001000")) Then SSP1STAT.BackColor = System.Drawing.Color.Yellow Else SSP1STAT.BackColor = System.Drawing.Color.White
                SSP2STAT.Text = NCDLib.Math.DecToBinaryStringStandard(DgbVariables(13))
                If (Not (SSP2STAT.Text = "00001000")) Then SSP2STAT.BackColor = System.Drawing.Color.Yellow Else SSP2STAT.BackColor = System.Drawing.Color.White

            End If

        End If

    End Sub

    Private Sub SelectPort_Click(sender As Object, e As EventArgs) Handles SelectPort.Click
        Dim ReturnValue As Byte()
        ' Convert.ToInt32 rounds a fractional Decimal to the nearest even integer, so 2.5 becomes
        ' 2.
        ReturnValue = NCDLib.Enterprise.Hardware.I2C.PortSet(NCDComponent1, Convert.ToInt32(Port.Value))
    End Sub

    Private Sub ResetI2CPorts_Click(sender As Object, e As EventArgs) Handles ResetI2CPorts.Click
        Dim Ret As Byte()
        Ret = NCDLib.Enterprise.System.Diagnostics.ClearI2CPorts(NCDComponent1)
    End Sub

    Private Sub InitI2C_Click(sender As Object, e As EventArgs) Handles InitI2C.Click
        Dim Returns As Byte()
        Returns = NCDLib.Enterprise.System.Diagnostics.InitI2CPorts(NCDComponent1)
    End Sub
End Class
