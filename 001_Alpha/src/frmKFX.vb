' Declares the controls of a Windows Forms form along with public state that other code can reach.
' The controls include a progress bar, buttons, two timers, two banks of nine text boxes each
' paired with a NumericUpDown, eight LED NumericUpDowns and text boxes grouped under command
' labels. The public state is a controller reference plus 32 numbered Boolean and 32 numbered
' Integer fields, all held as separate fields rather than arrays.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmKFX
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets handler methods attach to their events through
    ''' Handles clauses, and Friend keeps them reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents Setup1 As Button
    Friend WithEvents KL1 As Label
    Friend WithEvents AD1 As ProgressBar
    Friend WithEvents Label3 As Label
    ''' <summary>
    ''' TX1O and the nine M1O boxes form one bank, and TX1C and the nine M1C boxes form another. The
    ''' boxes are declared out of numeric order, but declaration order has no effect on how they are
    ''' laid out or tabbed.
    ''' </summary>
    Friend WithEvents TX1O As NumericUpDown
    Friend WithEvents M1O1 As TextBox
    Friend WithEvents M1O9 As TextBox
    Friend WithEvents M1O2 As TextBox
    Friend WithEvents M1O3 As TextBox
    Friend WithEvents M1O8 As TextBox
    Friend WithEvents M1O4 As TextBox
    Friend WithEvents M1O5 As TextBox
    Friend WithEvents M1O7 As TextBox
    Friend WithEvents M1O6 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TX1C As NumericUpDown
    Friend WithEvents M1C1 As TextBox
    Friend WithEvents M1C9 As TextBox
    Friend WithEvents M1C2 As TextBox
    Friend WithEvents M1C3 As TextBox
    Friend WithEvents M1C8 As TextBox
    Friend WithEvents M1C4 As TextBox
    Friend WithEvents M1C5 As TextBox
    Friend WithEvents M1C7 As TextBox
    Friend WithEvents M1C6 As TextBox
    Friend WithEvents MORE As Button
    Friend WithEvents btnChangeMode As Button
    Friend WithEvents btnStoreMemory As Button
    Friend WithEvents btnReadMemory As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Changes_Not_Stored_Timer As Timer
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents GroupBox23 As GroupBox
    Friend WithEvents CMD_Description As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents CMD_Method As TextBox
    Friend WithEvents CMD_Transmit As TextBox
    Friend WithEvents CMD_Receive As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Label40 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label29 As Label
    ''' <summary>
    ''' The eight LED spinners are separate fields, so code that picks one by number has to map that
    ''' number to the field name itself.
    ''' </summary>
    Friend WithEvents LED1 As NumericUpDown
    Friend WithEvents Label22 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents LED2 As NumericUpDown
    Friend WithEvents LED3 As NumericUpDown
    Friend WithEvents Label27 As Label
    Friend WithEvents LED4 As NumericUpDown
    Friend WithEvents LED5 As NumericUpDown
    Friend WithEvents Label26 As Label
    Friend WithEvents LED6 As NumericUpDown
    Friend WithEvents LED7 As NumericUpDown
    Friend WithEvents Label25 As Label
    Friend WithEvents LED8 As NumericUpDown
    Friend WithEvents Label24 As Label

    ''' <summary>
    ''' This field is not declared WithEvents, so Handles clauses cannot bind its events. It stays
    ''' Nothing until something assigns it, and any member access before then throws
    ''' NullReferenceException.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' PGM1 through PGM32 start out False. Because they are public fields, any code can change them
    ''' with no notification to the form.
    ''' </summary>
    Public PGM1 As Boolean
    Public PGM2 As Boolean
    Public PGM3 As Boolean
    Public PGM4 As Boolean
    Public PGM5 As Boolean
    Public PGM6 As Boolean
    Public PGM7 As Boolean
    Public PGM8 As Boolean
    Public PGM9 As Boolean
    Public PGM10 As Boolean
    Public PGM11 As Boolean
    Public PGM12 As Boolean
    Public PGM13 As Boolean
    Public PGM14 As Boolean
    Public PGM15 As Boolean
    Public PGM16 As Boolean
    Public PGM17 As Boolean
    Public PGM18 As Boolean
    Public PGM19 As Boolean
    Public PGM20 As Boolean
    Public PGM21 As Boolean
    Public PGM22 As Boolean
    Public PGM23 As Boolean
    Public PGM24 As Boolean
    Public PGM25 As Boolean
    Public PGM26 As Boolean
    Public PGM27 As Boolean
    Public PGM28 As Boolean
    Public PGM29 As Boolean
    Public PGM30 As Boolean
    Public PGM31 As Boolean
    Public PGM32 As Boolean
    ''' <summary>
    ''' XBCOM1 through XBCOM32 start out at 0. Like the PGM flags, they are separate public fields,
    ''' so a loop cannot index them directly.
    ''' </summary>
    Public XBCOM1 As Integer
    Public XBCOM2 As Integer
    Public XBCOM3 As Integer
    Public XBCOM4 As Integer
    Public XBCOM5 As Integer
    Public XBCOM6 As Integer
    Public XBCOM7 As Integer
    Public XBCOM8 As Integer
    Public XBCOM9 As Integer
    Public XBCOM10 As Integer
    Public XBCOM11 As Integer
    Public XBCOM12 As Integer
    Public XBCOM13 As Integer
    Public XBCOM14 As Integer
    Public XBCOM15 As Integer
    Public XBCOM16 As Integer
    Public XBCOM17 As Integer
    Public XBCOM18 As Integer
    Public XBCOM19 As Integer
    Public XBCOM20 As Integer
    Public XBCOM21 As Integer
    Public XBCOM22 As Integer
    Public XBCOM23 As Integer
    Public XBCOM24 As Integer
    Public XBCOM25 As Integer
    Public XBCOM26 As Integer
    Public XBCOM27 As Integer
    Public XBCOM28 As Integer
    Public XBCOM29 As Integer
    Public XBCOM30 As Integer
    Public XBCOM31 As Integer
    Public XBCOM32 As Integer

    'This variable will contain all bytes to be transmitted for the current command

    'Array lists to contain output commands for each LED grid.
    'Array list to contain references to the LEDs

End Class
