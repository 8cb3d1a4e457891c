' Declares part of a Windows Forms class: seven numeric up-down inputs each paired with a label,
' one further numeric input, and three private fields that no code here assigns.
Imports NCDEnterprise

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNcdAdmin
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers written with a Handles clause bind to this control, and
    ''' Friend makes it reachable from the rest of the assembly.
    ''' </summary>
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the numbered inputs above, no label is declared alongside this one.
    ''' </summary>
    Friend WithEvents XBCOM1 As System.Windows.Forms.NumericUpDown

    Private AtmelCPU As String
    ''' <summary>
    ''' Starts as Nothing, so code must assign it before reading its length or elements.
    ''' </summary>
    Private mSerialPortInfos() As SerialDeviceInfo

    Private img As Bitmap

End Class
