' Declares the controls and state fields of the Windows Forms form frmNcdAdmin2: thirty-two
' numbered Programmer checkboxes, first/last numeric spinners, five selection buttons, Setup and
' Mirror tab pages with grouped buttons, and a firmware list. It also declares public fields for
' an NCDController and settings values. No logic lives here, and because the class is Partial,
' these fields merge at compile time with every other declaration of frmNcdAdmin2.
Imports NCDEnterprise

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmNcdAdmin2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets a method with a Handles clause naming one of these fields receive that
    ''' control's events, and reassigning the field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Programmer16 As CheckBox
    Friend WithEvents Programmer15 As CheckBox
    Friend WithEvents Programmer14 As CheckBox
    Friend WithEvents Programmer13 As CheckBox
    Friend WithEvents Programmer12 As CheckBox
    Friend WithEvents Programmer11 As CheckBox
    Friend WithEvents Programmer10 As CheckBox
    Friend WithEvents Programmer9 As CheckBox
    Friend WithEvents Programmer8 As CheckBox
    Friend WithEvents Programmer7 As CheckBox
    Friend WithEvents Programmer6 As CheckBox
    Friend WithEvents Programmer5 As CheckBox
    Friend WithEvents Programmer4 As CheckBox
    Friend WithEvents Programmer3 As CheckBox
    Friend WithEvents Programmer2 As CheckBox
    Friend WithEvents Programmer1 As CheckBox
    Friend WithEvents CPU As Label
    Friend WithEvents Programmer32 As CheckBox
    Friend WithEvents Programmer31 As CheckBox
    Friend WithEvents Programmer30 As CheckBox
    Friend WithEvents Programmer29 As CheckBox
    Friend WithEvents Programmer28 As CheckBox
    Friend WithEvents Programmer27 As CheckBox
    Friend WithEvents Programmer26 As CheckBox
    Friend WithEvents Programmer25 As CheckBox
    Friend WithEvents Programmer24 As CheckBox
    Friend WithEvents Programmer23 As CheckBox
    Friend WithEvents Programmer22 As CheckBox
    Friend WithEvents Programmer21 As CheckBox
    Friend WithEvents Programmer20 As CheckBox
    Friend WithEvents Programmer19 As CheckBox
    Friend WithEvents Programmer18 As CheckBox
    Friend WithEvents Programmer17 As CheckBox
    Friend WithEvents Label2 As Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal held between Minimum and Maximum, so it needs converting
    ''' before use as an Integer.
    ''' </summary>
    Friend WithEvents LastProgrammer As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents FirstProgrammer As NumericUpDown
    Friend WithEvents AutoClose As CheckBox
    Friend WithEvents AutoProgram As CheckBox
    Friend WithEvents Fourths As Button
    Friend WithEvents Thirds As Button
    Friend WithEvents Odd As Button
    Friend WithEvents Even As Button
    Friend WithEvents None As Button
    Friend WithEvents Setup As TabPage
    Friend WithEvents Mirror As TabPage
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Fusion_S3B_MirW_Receiver As Button
    Friend WithEvents MIRCC8x_S3B_MirW As Button
    Friend WithEvents MIRCC2x_S3B_MirW As Button
    Friend WithEvents MIRCC4x_S3B_MirW As Button
    Friend WithEvents MIRCC1x_S3B_MirW As Button
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents MirM_Inputs As Button
    Friend WithEvents MirCCR8x_802154 As Button
    Friend WithEvents MirCCR2x_802154 As Button
    Friend WithEvents MirCCR4x_802154 As Button
    Friend WithEvents MirCCR1x_802154 As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents MirXR8x_Wired As Button
    Friend WithEvents MirXR2x_Wired As Button
    Friend WithEvents MirXR4x_Wired As Button
    Friend WithEvents MirXR1x_Wired As Button
    Friend WithEvents FirmwareList3 As ListBox
    Friend WithEvents Label42 As Label

    ''' <summary>
    ''' This field is not declared WithEvents, so Handles clauses cannot bind to its events, and it
    ''' stays Nothing until assigned.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController

    Public AtmelCPU As String

    ''' <summary>
    ''' Integer fields start at 0 and Boolean fields start at False until set.
    ''' </summary>
    Public I2CPorts As Integer
    Public I2CBasic As Boolean
    Public PGM2 As Boolean

    ''' <summary>
    ''' An array field starts as Nothing, not an empty array, so reading Length before assignment
    ''' throws.
    ''' </summary>
    Private mSerialPortInfos() As SerialDeviceInfo

    ''' <summary>
    ''' Bitmap implements IDisposable, and the field stays Nothing until assigned.
    ''' </summary>
    Private img As Bitmap

End Class
