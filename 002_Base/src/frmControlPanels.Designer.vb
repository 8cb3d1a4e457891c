Imports NCDEnterprise

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmControlPanels
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PingGroup As GroupBox
    Friend WithEvents PingStatus As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents PingInterval As NumericUpDown
    Friend WithEvents Display As Button
    Friend WithEvents RebootHard As Button
    Friend WithEvents RebootSoft As Button
    Friend WithEvents I2C As GroupBox
    Friend WithEvents PortsAvailable As Label
    Friend WithEvents LPortB8 As Label
    Friend WithEvents I2C_Speed_B8 As NumericUpDown
    Friend WithEvents I2CB8_Label As Label
    Friend WithEvents LPortB7 As Label
    Friend WithEvents I2C_Speed_B7 As NumericUpDown
    Friend WithEvents I2CB7_Label As Label
    Friend WithEvents LPortB6 As Label
    Friend WithEvents I2C_Speed_B6 As NumericUpDown
    Friend WithEvents I2CB6_Label As Label
    Friend WithEvents LPortB5 As Label
    Friend WithEvents I2C_Speed_B5 As NumericUpDown
    Friend WithEvents I2CB5_Label As Label
    Friend WithEvents LPortB4 As Label
    Friend WithEvents I2C_Speed_B4 As NumericUpDown
    Friend WithEvents I2CB4_Label As Label
    Friend WithEvents LPortB3 As Label
    Friend WithEvents I2C_Speed_B3 As NumericUpDown
    Friend WithEvents I2CB3_Label As Label
    Friend WithEvents LPortB2 As Label
    Friend WithEvents I2C_Speed_B2 As NumericUpDown
    Friend WithEvents I2CB2_Label As Label
    Friend WithEvents LPortA8 As Label
    Friend WithEvents I2C_Speed_A8 As NumericUpDown
    Friend WithEvents I2CA8_Label As Label
    Friend WithEvents LPortA7 As Label
    Friend WithEvents I2C_Speed_A7 As NumericUpDown
    Friend WithEvents I2CA7_Label As Label
    Friend WithEvents LPortA6 As Label
    Friend WithEvents I2C_Speed_A6 As NumericUpDown
    Friend WithEvents I2CA6_Label As Label
    Friend WithEvents LPortA5 As Label
    Friend WithEvents I2C_Speed_A5 As NumericUpDown
    Friend WithEvents I2CA5_Label As Label
    Friend WithEvents LPortA4 As Label
    Friend WithEvents I2C_Speed_A4 As NumericUpDown
    Friend WithEvents I2CA4_Label As Label
    Friend WithEvents LPortA3 As Label
    Friend WithEvents I2C_Speed_A3 As NumericUpDown
    Friend WithEvents I2CA3_Label As Label
    Friend WithEvents LPortA2 As Label
    Friend WithEvents I2C_Speed_A2 As NumericUpDown
    Friend WithEvents I2CA2_Label As Label
    Friend WithEvents LPortB1 As Label
    Friend WithEvents LPortA1 As Label
    Friend WithEvents MuxB As ComboBox
    Friend WithEvents MuxA As ComboBox
    Friend WithEvents I2C_Speed_B1 As NumericUpDown
    Friend WithEvents I2C_Speed_A1 As NumericUpDown
    Friend WithEvents I2CB1_Label As Label
    Friend WithEvents I2CA1_Label As Label
    Friend WithEvents Destination As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents SN_1 As NumericUpDown
    Friend WithEvents WirelessTarget As ComboBox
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
    Friend WithEvents Modbus As CheckBox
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

    Public NCDComponent1 As NCDEnterprise.NCDController
    Public Configuration As System.Array
    Public Ports As Integer
End Class
