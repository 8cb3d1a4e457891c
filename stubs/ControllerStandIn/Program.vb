' A plain stand-in for the controller device and the S3B radio modem, for running and testing the program
' without hardware. Start it with:  mono ControllerStandIn.exe [port] [--modem]   (port 2101 when none is given)
Namespace ControllerStandIn
    Module Program
        Sub Main(args As String())
            Dim Port As Integer = 2101
            If args.Length > 0 AndAlso IsNumeric(args(0)) Then Port = CInt(args(0))
            Dim StandIn As New Server(Port, args.Contains("--modem"))
            StandIn.Start()
            ' Runs until the process is stopped (Ctrl+C); standard input may be closed when started in the background.
            Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End Sub
    End Module
End Namespace
