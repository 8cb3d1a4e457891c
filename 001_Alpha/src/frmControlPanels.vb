' Declares the controls of a designer-generated Windows Forms form as Friend WithEvents fields,
' along with public fields for an NCDController instance, a Configuration array, several Boolean
' flags and two Integer counts. Because the class is Partial, other parts of frmControlPanels can
' add the event handlers and logic. Any handler written with a Handles clause on one of these
' controls is attached when its field is assigned and moved when the field is reassigned. Nothing
' here assigns a value, so each field keeps its type's default until other code sets it.
Imports Alpha.frmMain
Imports NCDEnterprise
Imports System.IO.Ports
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmControlPanels
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls. The
    ''' numbered NumericUpDown fields are declared out of numeric order, which has no effect on how
    ''' they behave.
    ''' </summary>
    Friend WithEvents SN_8 As NumericUpDown
    Friend WithEvents SN_2 As NumericUpDown
    Friend WithEvents SN_7 As NumericUpDown
    Friend WithEvents SN_3 As NumericUpDown
    Friend WithEvents SN_6 As NumericUpDown
    Friend WithEvents SN_4 As NumericUpDown
    Friend WithEvents SN_5 As NumericUpDown
    Friend WithEvents ErrorCode As Label
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents PCA9685 As ComboBox
    Friend WithEvents Read As Button
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents RelayOutputSetup As ComboBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Identifier As TextBox
    Friend WithEvents E3C_Group As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents E3C As NumericUpDown
    Friend WithEvents WirelessOptions As GroupBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Preamble As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents NetID As NumericUpDown
    Friend WithEvents EncryptionLabel As Label
    Friend WithEvents Encryption As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents EncryptionKey As TextBox
    Friend WithEvents NodeID As NumericUpDown
    Friend WithEvents Port2_Settings As GroupBox
    Friend WithEvents Com2 As CheckBox
    Friend WithEvents Port2Baud As ComboBox
    Friend WithEvents Port2Interface As ComboBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Port1Baud As ComboBox
    Friend WithEvents Store As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents RelayRefreshing As ComboBox
    Friend WithEvents RelayMode As ComboBox
    Friend WithEvents ProXREnabled As ComboBox
    Friend WithEvents btnChangeMode As Button
    Friend WithEvents AllowAnalog As CheckBox
    Friend WithEvents AllowDigital As CheckBox
    Friend WithEvents AllowCounters As CheckBox
    Friend WithEvents AllowTimers As CheckBox
    Friend WithEvents AllowMacros As CheckBox
    Friend WithEvents Alarm As GroupBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents AlarmProXRBit As NumericUpDown
    Friend WithEvents AlarmProXRBank As NumericUpDown
    Friend WithEvents AlarmI2CPort As NumericUpDown
    Friend WithEvents AlarmOff As Button
    Friend WithEvents AlarmOn As Button
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents RegionSelection As ComboBox
    Friend WithEvents AllowStartupMacro As CheckBox
    Friend WithEvents Warning As Label
    Friend WithEvents CM1 As NumericUpDown
    Friend WithEvents CM8 As NumericUpDown
    Friend WithEvents CM2 As NumericUpDown
    Friend WithEvents CM7 As NumericUpDown
    Friend WithEvents CM3 As NumericUpDown
    Friend WithEvents CM6 As NumericUpDown
    Friend WithEvents CM4 As NumericUpDown
    Friend WithEvents CM5 As NumericUpDown
    Friend WithEvents CM0 As NumericUpDown
    Friend WithEvents Recover As Button
    Friend WithEvents SystemTime As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents RFPower As NumericUpDown
    Friend WithEvents I2CSpeeds As CheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Hops As NumericUpDown
    Friend WithEvents RegionGroup As GroupBox
    Friend WithEvents ChangeSettings As Button

    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can bind to this controller's events. It
    ''' stays Nothing until assigned, and calling a member on it before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Public NCDComponent1 As NCDController
    Public UsingAPI As Boolean
    Public HelpDecimal As Boolean
    ''' <summary>
    ''' This and the other Boolean fields below start as False, and Ports and TotalI2CPorts start as
    ''' 0, until other code sets them.
    ''' </summary>
    Public formloading As Boolean
    ''' <summary>
    ''' Typed as the base System.Array, so the declaration fixes neither the element type nor the
    ''' rank. It is Nothing until an array is assigned.
    ''' </summary>
    Public Configuration As Array
    Public EncryptionChanged As Boolean
    Public Ports As Integer
    Public TotalI2CPorts As Integer
    Public readAlready As Boolean
    Public Corrupt As Boolean
End Class
