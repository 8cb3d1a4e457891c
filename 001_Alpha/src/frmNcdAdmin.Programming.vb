' Lets the operator flash device firmware by launching external programming tools, one instance
' for each programmer position that is checked on the form. Each firmware button passes a hex path
' with a " -D<cpu>" suffix to ProgramME. ProgramME shows the CPU part in the CPU box, then starts
' the ProgrammerPath tool once for each checked Programmer box. ProgramATMEL does the same for
' .elf images, driving the atprogram command-line tool with serial names taken from AtmelICE.
' FirstProgrammer and LastProgrammer set which of the 56 Programmer boxes are checked, through
' RefreshUI.
Imports System.IO
Imports System.Diagnostics
Imports System.Net.Sockets

Partial Public Class frmNcdAdmin
    Inherits System.Windows.Forms.Form

#Region "Programming"
    ''' <summary>
    ''' Tells the user that no CPU and firmware pair is set up for the chosen device; it changes no
    ''' state.
    ''' </summary>
    Public Sub CPUError()
        MsgBox("CPU and Firmware Not Yet Defined")
    End Sub
    ''' <summary>
    ''' Takes one argument string of the form "&lt;firmware path&gt; -D&lt;cpu&gt;". It first copies
    ''' the CPU name into the CPU box. It then starts one ProgrammerPath process for every checked
    ''' Programmer box, adding that box's own " -A" switch to the arguments. The method does not
    ''' wait for any launched tool to finish.
    ''' </summary>
    Private Sub ProgramME(config As String)
        Dim FileName As String = ProgrammerPath
        Dim PROC As New Process()
        Dim StartInfo As New ProcessStartInfo()
        ' Holds the programmer switch for the current loop pass; a pass uses it only after the
        ' matching checked box has set it.
        Dim AtmelIDENAme As String = " -A64"
        ' Reset at the top of each loop pass, so a box checked on an earlier pass cannot trigger a
        ' launch on a later one.
        Dim ProgrammerType As Boolean = False
        ' Set after the first "-D" is found, so a later "-D" in the string cannot overwrite the
        ' CPU box.
        Dim CPUInspected As Boolean = False

        ' Walks the string one character at a time with the 1-based Mid. For example, with
        ' "C:\FW\R4x_PRO.HEX -DPIC16F628A", the "-" at position 19 is followed by "D", so the CPU
        ' box becomes "PIC16F628A".
        For Index As Integer = 1 To Len(config)
            ' Hyphens in the first ten characters are ignored, so a "-D" near the start of the
            ' path is skipped; one later in the path would still be taken. At the last character,
            ' Mid(config, Index + 1, 1) returns "", so the check simply fails and does not throw.
            If Index > 10 And CPUInspected = False Then
                If Mid(config, (Index), 1) = "-" Then
                    If Mid(config, (Index + 1), 1) = "D" Then
                        ' The length argument Len(config) runs past the end of the string, so Mid
                        ' returns everything after "-D", including any later text.
                        CPU.Text = Mid(config, (Index + 2), Len(config))
                        CPUInspected = True
                    End If
                End If
            End If
        Next
        For I As Integer = 1 To 56
            ProgrammerType = False
            ' At most one of the following blocks can match on a pass, because each one tests a
            ' different value of I.
            If I = 1 And Programmer1.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A64"
            End If
            If I = 2 And Programmer2.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A65"
            End If
            If I = 3 And Programmer3.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A66"
            End If
            If I = 4 And Programmer4.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A67"
            End If

            If I = 5 And Programmer5.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A68"
            End If
            If I = 6 And Programmer6.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A69"
            End If
            If I = 7 And Programmer7.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A70"
            End If
            If I = 8 And Programmer8.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A71"
            End If
            If I = 9 And Programmer9.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A72"
            End If
            If I = 10 And Programmer10.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A73"
            End If
            If I = 11 And Programmer11.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A74"
            End If
            If I = 12 And Programmer12.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A75"
            End If
            If I = 13 And Programmer13.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A76"
            End If
            If I = 14 And Programmer14.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A77"
            End If

            If I = 15 And Programmer15.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A78"
            End If
            If I = 16 And Programmer16.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A79"
            End If
            If I = 17 And Programmer17.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A80"
            End If
            If I = 18 And Programmer18.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A81"
            End If
            If I = 19 And Programmer19.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A82"
            End If
            If I = 20 And Programmer20.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A83"
            End If
            If I = 21 And Programmer21.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A84"
            End If
            If I = 22 And Programmer22.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A85"
            End If
            If I = 23 And Programmer23.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A86"
            End If
            If I = 24 And Programmer24.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A87"
            End If

            If I = 25 And Programmer25.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A88"
            End If
            If I = 26 And Programmer26.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A89"
            End If
            If I = 27 And Programmer27.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A90"
            End If
            If I = 28 And Programmer28.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A91"
            End If
            If I = 29 And Programmer29.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A92"
            End If
            If I = 30 And Programmer30.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A93"
            End If
            If I = 31 And Programmer31.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A94"
            End If
            If I = 32 And Programmer32.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A95"
            End If

            If I = 33 And Programmer33.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A96"
            End If
            If I = 34 And Programmer34.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A97"
            End If
            If I = 35 And Programmer35.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A98"
            End If
            If I = 36 And Programmer36.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A99"
            End If
            If I = 37 And Programmer37.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A100"
            End If
            If I = 38 And Programmer38.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A101"
            End If
            If I = 39 And Programmer39.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A102"
            End If
            If I = 40 And Programmer40.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A103"
            End If

            If I = 41 And Programmer41.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A104"
            End If
            If I = 42 And Programmer42.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A105"
            End If
            If I = 43 And Programmer43.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A106"
            End If
            If I = 44 And Programmer44.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A107"
            End If
            If I = 45 And Programmer45.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A108"
            End If
            If I = 46 And Programmer46.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A109"
            End If
            If I = 47 And Programmer47.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A110"
            End If
            If I = 48 And Programmer48.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A111"
            End If

            If I = 49 And Programmer49.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A112"
            End If
            If I = 50 And Programmer50.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A113"
            End If
            If I = 51 And Programmer51.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A114"
            End If
            If I = 52 And Programmer52.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A115"
            End If
            If I = 53 And Programmer53.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A116"
            End If
            If I = 54 And Programmer54.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A117"
            End If
            If I = 55 And Programmer55.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A118"
            End If
            If I = 56 And Programmer56.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = " -A119"
            End If
            ' These flags are rebuilt on every pass but come out the same each time, because they
            ' depend only on the AutoClose and AutoProgram boxes.
            Dim AutoCloseflag As String = ""
            If AutoClose.Checked = True Then AutoCloseflag = " -X"
            Dim AutoProgramflag As String = ""
            If AutoProgram.Checked = True Then AutoProgramflag = " -P"
            ' When AutoProgram is unchecked, nothing is launched at all, although the CPU box has
            ' already been updated above.
            If AutoProgram.Checked = True Then
                If ProgrammerType = True Then
                    ' Standard output is not redirected, because nothing here reads it and an
                    ' unread pipe can stall or break the programmer.
                    StartInfo.UseShellExecute = False
                    StartInfo.RedirectStandardOutput = False
                    ' For example, "C:\FW\R4x_PRO.HEX -DPIC16F628A" with box 2 checked and both
                    ' auto boxes set gives "C:\FW\R4x_PRO.HEX -DPIC16F628A -A65 -P -X". The -P
                    ' switch is always present here, because this code only runs when AutoProgram
                    ' is checked.
                    StartInfo.Arguments = config + AtmelIDENAme + AutoProgramflag + AutoCloseflag
                    StartInfo.FileName = FileName
                    StartInfo.WindowStyle = ProcessWindowStyle.Normal
                    ' With UseShellExecute off, this keeps a console window from opening for each
                    ' launched tool.
                    StartInfo.CreateNoWindow = True
                    PROC.StartInfo = StartInfo
                    ' The same Process and StartInfo objects are reused on every pass; each Start
                    ' launches a new tool instance that runs alongside any started earlier.
                    PROC.Start()
                End If
            End If
        Next
        ' Releases the Process component's resources; it does not end the tools that are already
        ' running.
        PROC.Dispose()
    End Sub
    ''' <summary>
    ''' Flashes File + ".elf", taken from the Enterprise firmware folder, onto the part named by
    ''' Processor. It starts one atprogram instance for each checked Programmer box that has a
    ''' matching AtmelICE entry. Unlike ProgramME, it does not depend on the AutoProgram box.
    ''' </summary>
    Private Sub ProgramATMEL(File As String, Processor As String)
        Dim FileName As String = ProgrammerPath
        Dim PROC As New Process()
        Dim StartInfo As New ProcessStartInfo()

        ' Reading index 0 here requires AtmelICE to hold at least one element, or the call throws
        ' before any loop pass runs.
        Dim AtmelIDENAme As String = AtmelICE(0)
        Dim ProgrammerType As Boolean = False
        Dim CPUInspected As Boolean = False


        For I As Integer = 1 To AtmelICE.Length
            ProgrammerType = False
            If I = 1 And Programmer1.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(0)
            End If
            If I = 2 And Programmer2.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(1)
            End If
            If I = 3 And Programmer3.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(2)
            End If
            If I = 4 And Programmer4.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(3)
            End If

            If I = 5 And Programmer5.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(4)
            End If
            If I = 6 And Programmer6.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(5)
            End If
            If I = 7 And Programmer7.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(6)
            End If
            If I = 8 And Programmer8.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(7)
            End If
            If I = 9 And Programmer9.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(8)
            End If
            If I = 10 And Programmer10.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(9)
            End If
            If I = 11 And Programmer11.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(10)
            End If
            If I = 12 And Programmer12.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(11)
            End If
            If I = 13 And Programmer13.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(12)
            End If
            If I = 14 And Programmer14.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(13)
            End If

            If I = 15 And Programmer15.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(14)
            End If
            If I = 16 And Programmer16.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(15)
            End If
            If I = 17 And Programmer17.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(16)
            End If
            If I = 18 And Programmer18.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(17)
            End If
            If I = 19 And Programmer19.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(18)
            End If
            If I = 20 And Programmer20.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(19)
            End If
            If I = 21 And Programmer21.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(20)
            End If
            If I = 22 And Programmer22.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(21)
            End If
            If I = 23 And Programmer23.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(22)
            End If
            If I = 24 And Programmer24.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(23)
            End If

            If I = 25 And Programmer25.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(24)
            End If
            If I = 26 And Programmer26.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(25)
            End If
            If I = 27 And Programmer27.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(26)
            End If
            If I = 28 And Programmer28.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(27)
            End If
            If I = 29 And Programmer29.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(28)
            End If
            If I = 30 And Programmer30.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(29)
            End If
            If I = 31 And Programmer31.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(30)
            End If
            If I = 32 And Programmer32.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(31)
            End If

            If I = 33 And Programmer33.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(32)
            End If
            If I = 34 And Programmer34.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(33)
            End If
            If I = 35 And Programmer35.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(34)
            End If
            If I = 36 And Programmer36.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(35)
            End If
            If I = 37 And Programmer37.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(36)
            End If
            If I = 38 And Programmer38.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(37)
            End If
            If I = 39 And Programmer39.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(38)
            End If
            If I = 40 And Programmer40.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(39)
            End If

            If I = 41 And Programmer41.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(40)
            End If
            If I = 42 And Programmer42.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(41)
            End If
            If I = 43 And Programmer43.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(42)
            End If
            If I = 44 And Programmer44.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(43)
            End If
            If I = 45 And Programmer45.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(44)
            End If
            If I = 46 And Programmer46.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(45)
            End If
            If I = 47 And Programmer47.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(46)
            End If
            If I = 48 And Programmer48.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(47)
            End If

            If I = 49 And Programmer49.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(48)
            End If
            If I = 50 And Programmer50.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(49)
            End If
            If I = 51 And Programmer51.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(50)
            End If
            If I = 52 And Programmer52.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(51)
            End If
            If I = 53 And Programmer53.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(52)
            End If
            If I = 54 And Programmer54.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(53)
            End If
            If I = 55 And Programmer55.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(54)
            End If
            If I = 56 And Programmer56.Checked = True Then
                ProgrammerType = True
                AtmelIDENAme = AtmelICE(55)
            End If

            Dim ATMELPROCESSOR As String = Processor
            ' FirmwarePath is joined directly to "Enterprise\", so it must already end in a path
            ' separator.
            Dim FILEDirectory As String = FirmwarePath + "Enterprise\"
            Dim FileIn As String = File + ".elf"
            Dim ICEName As String = AtmelIDENAme
            ' The tool runs from this fixed absolute path, not from ProgrammerPath.
            Dim ATMELStudio As String = "C:\Program Files (x86)\Atmel\Studio\7.0\atbackend\atprogram.exe"
            ' Selects the atmelice tool with serial "J4" + ICEName over the ISP interface. It then
            ' asks for a chip erase, followed by programming of the flash, fuse and lock-bit
            ' sections from the same .elf file, each with --verify. The file path is concatenated
            ' without quotes.
            Dim Config As String = " -t " + " atmelice" + " -s J4" + ICEName + " -i ISP -d " + ATMELPROCESSOR + " chiperase " + " program" + " -fl" + " -f " + FILEDirectory + FileIn + " --verify" + " -fs" + " --verify" + " -lb" + " --verify"

            ' The launch depends only on the box for this position being checked; AutoProgram and
            ' AutoClose play no part here.
            If ProgrammerType = True Then
                ' Debug.Print writes to the debug listeners and is dropped from builds without the
                ' DEBUG constant.
                Debug.Print("Flashing:" + ATMELStudio)
                StartInfo.UseShellExecute = False
                StartInfo.RedirectStandardOutput = False
                StartInfo.Arguments = Config
                StartInfo.FileName = ATMELStudio
                StartInfo.WindowStyle = ProcessWindowStyle.Normal
                StartInfo.CreateNoWindow = True
                PROC.StartInfo = StartInfo
                PROC.Start()
            End If
        Next
        ' Disposing the component leaves the launched atprogram processes running.
        PROC.Dispose()
    End Sub
    ''' <summary>
    ''' Each change to either range bound rebuilds the checked Programmer boxes through RefreshUI.
    ''' </summary>
    Private Sub FirstProgrammer_ValueChanged(sender As Object, e As EventArgs) Handles FirstProgrammer.ValueChanged
        RefreshUI()
    End Sub

    Private Sub LastProgrammer_ValueChanged(sender As Object, e As EventArgs) Handles LastProgrammer.ValueChanged
        RefreshUI()
    End Sub
    ''' <summary>
    ''' Keeps FirstProgrammer no greater than LastProgrammer. It then checks exactly the Programmer
    ''' boxes whose numbers fall inside that inclusive range and clears all the others. ProgramME
    ''' and ProgramATMEL read these boxes to decide which programmers receive firmware.
    ''' </summary>
    Public Sub RefreshUI()
        ' When the first bound passes the last, the last bound is raised to match. That change
        ' fires LastProgrammer_ValueChanged, which runs RefreshUI again with equal values before
        ' this call goes on.
        If FirstProgrammer.Value > LastProgrammer.Value Then
            LastProgrammer.Value = FirstProgrammer.Value
        ElseIf LastProgrammer.Value < FirstProgrammer.Value Then
            FirstProgrammer.Value = LastProgrammer.Value
        End If
        ' Every box is cleared first, so boxes that were inside the old range but are outside the
        ' new one end up unchecked.
        Programmer1.Checked = False
        Programmer2.Checked = False
        Programmer3.Checked = False
        Programmer4.Checked = False

        Programmer5.Checked = False
        Programmer6.Checked = False
        Programmer7.Checked = False
        Programmer8.Checked = False
        Programmer9.Checked = False
        Programmer10.Checked = False
        Programmer11.Checked = False
        Programmer12.Checked = False
        Programmer13.Checked = False
        Programmer14.Checked = False

        Programmer15.Checked = False
        Programmer16.Checked = False
        Programmer17.Checked = False
        Programmer18.Checked = False
        Programmer19.Checked = False
        Programmer20.Checked = False
        Programmer21.Checked = False
        Programmer22.Checked = False
        Programmer23.Checked = False
        Programmer24.Checked = False

        Programmer25.Checked = False
        Programmer26.Checked = False
        Programmer27.Checked = False
        Programmer28.Checked = False
        Programmer29.Checked = False
        Programmer30.Checked = False
        Programmer31.Checked = False
        Programmer32.Checked = False


        Programmer33.Checked = False
        Programmer34.Checked = False
        Programmer35.Checked = False
        Programmer36.Checked = False
        Programmer37.Checked = False
        Programmer38.Checked = False
        Programmer39.Checked = False
        Programmer40.Checked = False


        Programmer41.Checked = False
        Programmer42.Checked = False
        Programmer43.Checked = False
        Programmer44.Checked = False
        Programmer45.Checked = False
        Programmer46.Checked = False
        Programmer47.Checked = False
        Programmer48.Checked = False

        Programmer49.Checked = False
        Programmer50.Checked = False
        Programmer51.Checked = False
        Programmer52.Checked = False
        Programmer53.Checked = False
        Programmer54.Checked = False
        Programmer55.Checked = False
        Programmer56.Checked = False
        ' With First = 3 and Last = 5, only boxes 3, 4 and 5 end up checked. Range values outside
        ' 1 to 56 match no box and check nothing.
        For I As Integer = FirstProgrammer.Value To LastProgrammer.Value
            If I = 1 Then Programmer1.Checked = True
            If I = 2 Then Programmer2.Checked = True
            If I = 3 Then Programmer3.Checked = True
            If I = 4 Then Programmer4.Checked = True

            If I = 5 Then Programmer5.Checked = True
            If I = 6 Then Programmer6.Checked = True
            If I = 7 Then Programmer7.Checked = True
            If I = 8 Then Programmer8.Checked = True
            If I = 9 Then Programmer9.Checked = True
            If I = 10 Then Programmer10.Checked = True
            If I = 11 Then Programmer11.Checked = True
            If I = 12 Then Programmer12.Checked = True
            If I = 13 Then Programmer13.Checked = True
            If I = 14 Then Programmer14.Checked = True

            If I = 15 Then Programmer15.Checked = True
            If I = 16 Then Programmer16.Checked = True
            If I = 17 Then Programmer17.Checked = True
            If I = 18 Then Programmer18.Checked = True
            If I = 19 Then Programmer19.Checked = True
            If I = 20 Then Programmer20.Checked = True
            If I = 21 Then Programmer21.Checked = True
            If I = 22 Then Programmer22.Checked = True
            If I = 23 Then Programmer23.Checked = True
            If I = 24 Then Programmer24.Checked = True

            If I = 25 Then Programmer25.Checked = True
            If I = 26 Then Programmer26.Checked = True
            If I = 27 Then Programmer27.Checked = True
            If I = 28 Then Programmer28.Checked = True
            If I = 29 Then Programmer29.Checked = True
            If I = 30 Then Programmer30.Checked = True
            If I = 31 Then Programmer31.Checked = True
            If I = 32 Then Programmer32.Checked = True

            If I = 33 Then Programmer33.Checked = True
            If I = 34 Then Programmer34.Checked = True
            If I = 35 Then Programmer35.Checked = True
            If I = 36 Then Programmer36.Checked = True
            If I = 37 Then Programmer37.Checked = True
            If I = 38 Then Programmer38.Checked = True
            If I = 39 Then Programmer39.Checked = True
            If I = 40 Then Programmer40.Checked = True

            If I = 41 Then Programmer41.Checked = True
            If I = 42 Then Programmer42.Checked = True
            If I = 43 Then Programmer43.Checked = True
            If I = 44 Then Programmer44.Checked = True
            If I = 45 Then Programmer45.Checked = True
            If I = 46 Then Programmer46.Checked = True
            If I = 47 Then Programmer47.Checked = True
            If I = 48 Then Programmer48.Checked = True

            If I = 49 Then Programmer49.Checked = True
            If I = 50 Then Programmer50.Checked = True
            If I = 51 Then Programmer51.Checked = True
            If I = 52 Then Programmer52.Checked = True
            If I = 53 Then Programmer53.Checked = True
            If I = 54 Then Programmer54.Checked = True
            If I = 55 Then Programmer55.Checked = True
            If I = 56 Then Programmer56.Checked = True

        Next
    End Sub

    ''' <summary>
    ''' Loads the same image and test page as R2x. The " -D" suffix is what ProgramME scans to fill
    ''' the CPU box.
    ''' </summary>
    Private Sub R1x_Click(sender As Object, e As EventArgs) Handles R1x.Click
        ProgramME(FirmwarePath + "R2X_12F683.hex" + " -DPIC12F683")
        SelectTest(0)
    End Sub

    Private Sub R2x_Click(sender As Object, e As EventArgs) Handles R2x.Click
        ProgramME(FirmwarePath + "R2X_12F683.hex" + " -DPIC12F683")
        SelectTest(0)
    End Sub

    ''' <summary>
    ''' ZR1x and ZR2x share a firmware image and select test page 1.
    ''' </summary>
    Private Sub ZR1x_Click(sender As Object, e As EventArgs) Handles ZR1x.Click
        ProgramME(FirmwarePath + "ZR1x_ZR2x_2014.HEX" + " -DPIC12F683")
        SelectTest(1)
    End Sub

    Private Sub ZR2x_Click(sender As Object, e As EventArgs) Handles ZR2x.Click
        ProgramME(FirmwarePath + "ZR1x_ZR2x_2014.HEX" + " -DPIC12F683")
        SelectTest(1)
    End Sub
    ''' <summary>
    ''' The parameter is a String, while SelectedIndex is an Integer, so callers' numbers are
    ''' converted to text and back by late conversion. A non-numeric value throws
    ''' InvalidCastException, and an index outside the list's range throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub SelectTest(Test As String)
        TestApplication.SelectedIndex = Test
    End Sub
    ''' <summary>
    ''' R4xPRO and R8xPRO use different images for the same CPU and both select test page 2.
    ''' </summary>
    Private Sub R4xPRO_Click(sender As Object, e As EventArgs) Handles R4xPRO.Click
        ProgramME(FirmwarePath + "R4x_PRO.HEX" + " -DPIC16F628A")
        SelectTest(2)
    End Sub

    Private Sub R8xPRO_Click(sender As Object, e As EventArgs) Handles R8xPRO.Click
        ProgramME(FirmwarePath + "R8x_PRO.HEX" + " -DPIC16F628A")
        SelectTest(2)
    End Sub

    ''' <summary>
    ''' This handler and the two ProXR handlers after it flash a PIC18F14K22 but leave the selected
    ''' test page unchanged.
    ''' </summary>
    Private Sub ProXRAD8_Click(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath + "ProXR_ENH_AD8.HEX" + " -DPIC18F14K22")
    End Sub

    Private Sub ProXRUXP_Click(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath + "ProXR_ENH_UXP_V3_5.HEX" + " -DPIC18F14K22")
    End Sub

    Private Sub ProXRAD1216_Click(sender As Object, e As EventArgs)
        ProgramME(FirmwarePath + "ProXR_ENH_AD1216.HEX" + " -DPIC18F14K22")

    End Sub

    ''' <summary>
    ''' All the LRR buttons select test page 5. Only LRR4x0 loads a different image; the rest load
    ''' ReactorLIVE_V49.
    ''' </summary>
    Private Sub LRR1x_Click(sender As Object, e As EventArgs) Handles LRR1x.Click
        ProgramME(FirmwarePath + "ReactorLIVE_V49.HEX" + " -DPIC16F690")
        SelectTest(5)
    End Sub

    Private Sub LRR2x_Click(sender As Object, e As EventArgs) Handles LRR2x.Click
        ProgramME(FirmwarePath + "ReactorLIVE_V49.HEX" + " -DPIC16F690")
        SelectTest(5)
    End Sub

    Private Sub LRR4x_Click(sender As Object, e As EventArgs) Handles LRR4x.Click
        ProgramME(FirmwarePath + "ReactorLIVE_V49.HEX" + " -DPIC16F690")
        SelectTest(5)
    End Sub
    Private Sub LRR4x0_Click(sender As Object, e As EventArgs) Handles LRR4x0.Click
        ProgramME(FirmwarePath + "Reactor_V49_R4x0.HEX" + " -DPIC16F690")
        SelectTest(5)
    End Sub
    Private Sub LRR8x_Click(sender As Object, e As EventArgs) Handles LRR8x.Click
        ProgramME(FirmwarePath + "ReactorLIVE_V49.HEX" + " -DPIC16F690")
        SelectTest(5)
    End Sub

    ''' <summary>
    ''' The image sits in a subfolder under FirmwarePath, so the CPU scan in ProgramME still finds
    ''' the "-D" after the full relative path.
    ''' </summary>
    Private Sub Taralist_ENH_Click(sender As Object, e As EventArgs) Handles Taralist_ENH.Click
        ProgramME(FirmwarePath + "ProXR_Enhanced\ProXR_ENH_TAR_C.HEX" + " -DPIC18F14K22")
        SelectTest(7)
    End Sub

    ''' <summary>
    ''' Flashes a PIC16F877 image without changing the selected test page.
    ''' </summary>
    Private Sub BeanaVision_Click(sender As Object, e As EventArgs) Handles BeanaVision.Click
        ProgramME(FirmwarePath + "WIOADR16x.HEX" + " -DPIC16F877")
    End Sub

    ''' <summary>
    ''' Fusion and FusionS3B select test page 3. FusionMirW flashes the same CPU family but leaves
    ''' the test page unchanged.
    ''' </summary>
    Private Sub Fusion_Click(sender As Object, e As EventArgs) Handles Fusion.Click
        ProgramME(FirmwarePath + "Fusion\FUSION_FULL.HEX" + " -DPIC18F46K22")
        SelectTest(3)
    End Sub
    Private Sub FusionS3B_Click(sender As Object, e As EventArgs) Handles FusionS3B.Click
        ProgramME(FirmwarePath + "Fusion\BRIDGEX2.HEX" + " -DPIC18F46K22")
        SelectTest(3)
    End Sub
    Private Sub FusionMirW_Click(sender As Object, e As EventArgs) Handles FusionMirW.Click
        ProgramME(FirmwarePath + "Fusion\MirW_Receiver_S3B.HEX" + " -DPIC18F46K22")
    End Sub


#End Region


End Class
