Partial Public Class frmNcdAdmin
    Partial Public Class AdminInformation
        ' frmNcdAdmin2's settings, saved and loaded with the others: station range, the 32 station check boxes
        ' (Prog) and COM port numbers (ComPort), the COM-switch port, the option boxes and the Atmel-ICE choice.
        Public FirstProg As Integer = 1, LastProg As Integer = 1, COMSwitchSetting As Integer
        Public AutoProgram, AutoClose, QuickLaunch As Boolean
        Public ComPort1, ComPort2, ComPort3, ComPort4, ComPort5, ComPort6, ComPort7, ComPort8, ComPort9, ComPort10, ComPort11, ComPort12, ComPort13, ComPort14, ComPort15, ComPort16, ComPort17, ComPort18, ComPort19, ComPort20, ComPort21, ComPort22, ComPort23, ComPort24, ComPort25, ComPort26, ComPort27, ComPort28, ComPort29, ComPort30, ComPort31, ComPort32 As Integer
        Public Prog1, Prog2, Prog3, Prog4, Prog5, Prog6, Prog7, Prog8, Prog9, Prog10, Prog11, Prog12, Prog13, Prog14, Prog15, Prog16, Prog17, Prog18, Prog19, Prog20, Prog21, Prog22, Prog23, Prog24, Prog25, Prog26, Prog27, Prog28, Prog29, Prog30, Prog31, Prog32 As Boolean
        Public ATMEL0, ATMEL1, ATMEL2, ATMEL3, ATMEL4, ATMEL5, ATMEL6, ATMEL7 As Boolean
    End Class
End Class
