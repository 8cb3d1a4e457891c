''' <summary>
''' frmNcdAdmin2 "Communication Modules": puts the S3B radio at each checked station (PGM1 to PGM32) into API mode,
''' the mode the program talks to the modems in. Station n's COM port number is COMA to COMP for 1 to 16 and
''' COM2A to COM2P for 17 to 32; the radio is reached at 9600 baud, as frmNcdAdmin's S3B set-up reaches it.
''' </summary>
Public Class frmS3BConfig
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCDEnterprise.NCDController
    Public PGM1, PGM2, PGM3, PGM4, PGM5, PGM6, PGM7, PGM8, PGM9, PGM10, PGM11, PGM12, PGM13, PGM14, PGM15, PGM16,
        PGM17, PGM18, PGM19, PGM20, PGM21, PGM22, PGM23, PGM24, PGM25, PGM26, PGM27, PGM28, PGM29, PGM30, PGM31, PGM32 As Boolean
    Public COMA, COMB, COMC, COMD, COME, COMF, COMG, COMH, COMI, COMJ, COMK, COML, COMM, COMN, COMO, COMP,
        COM2A, COM2B, COM2C, COM2D, COM2E, COM2F, COM2G, COM2H, COM2I, COM2J, COM2K, COM2L, COM2M, COM2N, COM2O, COM2P As Integer
    Friend Results As New ListBox With {.Location = New Point(12, 12), .Size = New Size(260, 160)}
    Friend WithEvents Configure As New Button With {.Text = "Configure", .Location = New Point(197, 178)}

    Public Sub New()
        Text = "Communication Modules"
        ClientSize = New Size(284, 212)
        Controls.AddRange({Results, Configure})
    End Sub

    ''' <summary>The COM port of station n (1 to 32), or "" when the station is not checked.</summary>
    Public Function StationPort(n As Integer) As String
        If Not CBool(CallByName(Me, "PGM" & n, CallType.Get)) Then Return ""
        Return "COM" & CStr(CallByName(Me, If(n <= 16, "COM", "COM2") & "ABCDEFGHIJKLMNOP"((n - 1) Mod 16), CallType.Get))
    End Function

    Private Sub Configure_Click(sender As Object, e As EventArgs) Handles Configure.Click
        Results.Items.Clear()
        For n As Integer = 1 To 32
            Dim Port As String = StationPort(n)
            If Port = "" Then Continue For
            NCDComponent1.UsingComPort = True
            NCDComponent1.PortName = Port
            NCDComponent1.BaudRate = 9600
            NCDComponent1.OpenPort()
            Dim Done As Boolean = NCDLib.Wireless.S3B_API.Command.GotoAPIMode(NCDComponent1, False)
            NCDComponent1.ClosePort()
            Results.Items.Add("Station " & n & " (" & Port & "): " & If(Done, "API mode", "no reply"))
        Next
    End Sub
End Class
