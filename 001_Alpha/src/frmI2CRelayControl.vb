' Declares the fields of a Windows Forms window for I2C relay control. These are buttons and
' labels for 32 relays in four port groups, GPIO buttons for port C and D lines, input status
' labels, an auto-test check box with a timer, and public integers for port and GPIO values.
' NCDEnterprise is imported so that the NCDController type below can be named without its
' namespace. The controls are declared WithEvents, so a handler in this class that names one of
' them in a Handles clause is attached when the field is assigned and moved to the new object when
' the field is replaced.
Imports NCDEnterprise
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmI2CRelayControl
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GPIOD2 As System.Windows.Forms.Button
    Friend WithEvents GPIOD1 As System.Windows.Forms.Button
    Friend WithEvents GPIOD0 As System.Windows.Forms.Button
    ''' <summary>
    ''' GPIOCValue is a single label, separate from the eight per-line labels GPIOC0Tag to
    ''' GPIOC7Tag. The order of these declarations has no effect on layout or tab order, which are
    ''' set by control properties.
    ''' </summary>
    Friend WithEvents GPIOCValue As System.Windows.Forms.Label
    Friend WithEvents GPIOC7Tag As System.Windows.Forms.Label
    Friend WithEvents GPIOC6Tag As System.Windows.Forms.Label
    Friend WithEvents GPIOC5Tag As System.Windows.Forms.Label
    Friend WithEvents GPIOC4Tag As System.Windows.Forms.Label
    Friend WithEvents GPIOC3Tag As System.Windows.Forms.Label
    Friend WithEvents GPIOC2Tag As System.Windows.Forms.Label
    Friend WithEvents GPIOC1Tag As System.Windows.Forms.Label
    Friend WithEvents GPIOC7 As System.Windows.Forms.Button
    Friend WithEvents GPIOC6 As System.Windows.Forms.Button
    Friend WithEvents GPIOC5 As System.Windows.Forms.Button
    Friend WithEvents GPIOC4 As System.Windows.Forms.Button
    Friend WithEvents GPIOC3 As System.Windows.Forms.Button
    Friend WithEvents GPIOC0Tag As System.Windows.Forms.Label
    Friend WithEvents GPIOC2 As System.Windows.Forms.Button
    Friend WithEvents GPIOC1 As System.Windows.Forms.Button
    Friend WithEvents GPIOC0 As System.Windows.Forms.Button
    ''' <summary>
    ''' Declaring the group box as a field does not place the relay controls inside it. That happens
    ''' only when they are added to its Controls collection.
    ''' </summary>
    Friend WithEvents RelayControl As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Port D group: RelayTag25 to RelayTag32 and RelayStatus25 to RelayStatus32, eight of each.
    ''' Tags and buttons pair by number, not by declaration position, since RelayTag32 sits among
    ''' the buttons.
    ''' </summary>
    Friend WithEvents PortDLabel As System.Windows.Forms.Label
    Friend WithEvents RelayTag25 As System.Windows.Forms.Label
    Friend WithEvents RelayTag26 As System.Windows.Forms.Label
    Friend WithEvents RelayTag27 As System.Windows.Forms.Label
    Friend WithEvents RelayTag28 As System.Windows.Forms.Label
    Friend WithEvents RelayTag29 As System.Windows.Forms.Label
    Friend WithEvents RelayTag30 As System.Windows.Forms.Label
    Friend WithEvents RelayTag31 As System.Windows.Forms.Label
    Friend WithEvents RelayStatus25 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus26 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus27 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus28 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus29 As System.Windows.Forms.Button
    Friend WithEvents RelayTag32 As System.Windows.Forms.Label
    Friend WithEvents RelayStatus30 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus31 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus32 As System.Windows.Forms.Button
    ''' <summary>
    ''' Port C group, numbered 17 to 24, in the same pattern, with RelayTag24 declared among the
    ''' buttons.
    ''' </summary>
    Friend WithEvents PortCLabel As System.Windows.Forms.Label
    Friend WithEvents RelayTag17 As System.Windows.Forms.Label
    Friend WithEvents RelayTag18 As System.Windows.Forms.Label
    Friend WithEvents RelayTag19 As System.Windows.Forms.Label
    Friend WithEvents RelayTag20 As System.Windows.Forms.Label
    Friend WithEvents RelayTag21 As System.Windows.Forms.Label
    Friend WithEvents RelayTag22 As System.Windows.Forms.Label
    Friend WithEvents RelayTag23 As System.Windows.Forms.Label
    Friend WithEvents RelayStatus17 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus18 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus19 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus20 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus21 As System.Windows.Forms.Button
    Friend WithEvents RelayTag24 As System.Windows.Forms.Label
    Friend WithEvents RelayStatus22 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus23 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus24 As System.Windows.Forms.Button
    ''' <summary>
    ''' Port B group, numbered 9 to 16, in the same pattern.
    ''' </summary>
    Friend WithEvents PortBLabel As System.Windows.Forms.Label
    Friend WithEvents RelayTag9 As System.Windows.Forms.Label
    Friend WithEvents RelayTag10 As System.Windows.Forms.Label
    Friend WithEvents RelayTag11 As System.Windows.Forms.Label
    Friend WithEvents RelayTag12 As System.Windows.Forms.Label
    Friend WithEvents RelayTag13 As System.Windows.Forms.Label
    Friend WithEvents RelayTag14 As System.Windows.Forms.Label
    Friend WithEvents RelayTag15 As System.Windows.Forms.Label
    Friend WithEvents RelayStatus9 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus10 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus11 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus12 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus13 As System.Windows.Forms.Button
    Friend WithEvents RelayTag16 As System.Windows.Forms.Label
    Friend WithEvents RelayStatus14 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus15 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus16 As System.Windows.Forms.Button
    ''' <summary>
    ''' Port A group, numbered 1 to 8, in the same pattern.
    ''' </summary>
    Friend WithEvents PortALabel As System.Windows.Forms.Label
    Friend WithEvents RelayTag1 As System.Windows.Forms.Label
    Friend WithEvents RelayTag2 As System.Windows.Forms.Label
    Friend WithEvents RelayTag3 As System.Windows.Forms.Label
    Friend WithEvents RelayTag4 As System.Windows.Forms.Label
    Friend WithEvents RelayTag5 As System.Windows.Forms.Label
    Friend WithEvents RelayTag6 As System.Windows.Forms.Label
    Friend WithEvents RelayTag7 As System.Windows.Forms.Label
    Friend WithEvents RelayStatus1 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus2 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus3 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus4 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus5 As System.Windows.Forms.Button
    Friend WithEvents RelayTag8 As System.Windows.Forms.Label
    Friend WithEvents RelayStatus6 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus7 As System.Windows.Forms.Button
    Friend WithEvents RelayStatus8 As System.Windows.Forms.Button
    ''' <summary>
    ''' ReadGPIOA is followed by InputStatus8 down to InputStatus1, eight labels whose numbers match
    ''' port A's relays 1 to 8.
    ''' </summary>
    Friend WithEvents ReadGPIOA As System.Windows.Forms.Button
    Friend WithEvents InputStatus8 As System.Windows.Forms.Label
    Friend WithEvents InputStatus7 As System.Windows.Forms.Label
    Friend WithEvents InputStatus6 As System.Windows.Forms.Label
    Friend WithEvents InputStatus5 As System.Windows.Forms.Label
    Friend WithEvents InputStatus4 As System.Windows.Forms.Label
    Friend WithEvents InputStatus3 As System.Windows.Forms.Label
    Friend WithEvents InputStatus2 As System.Windows.Forms.Label
    Friend WithEvents InputStatus1 As System.Windows.Forms.Label
    ''' <summary>
    ''' ReadGPIOD comes with InputStatus25 to InputStatus32, matching port D's relay numbers. No
    ''' input status labels are declared for numbers 9 to 24.
    ''' </summary>
    Friend WithEvents ReadGPIOD As System.Windows.Forms.Button
    Friend WithEvents InputStatus25 As System.Windows.Forms.Label
    Friend WithEvents InputStatus26 As System.Windows.Forms.Label
    Friend WithEvents InputStatus27 As System.Windows.Forms.Label
    Friend WithEvents InputStatus28 As System.Windows.Forms.Label
    Friend WithEvents InputStatus29 As System.Windows.Forms.Label
    Friend WithEvents InputStatus30 As System.Windows.Forms.Label
    Friend WithEvents InputStatus31 As System.Windows.Forms.Label
    Friend WithEvents InputStatus32 As System.Windows.Forms.Label
    Friend WithEvents AutoTest As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so a Tick handler can update
    ''' these controls directly. It does nothing until Enabled is True or Start is called.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' A public Boolean, False by default, that any code holding a reference to the form can read
    ''' or change.
    ''' </summary>
    Public FormLoading As Boolean
    ''' <summary>
    ''' No NCDController instance is created by this declaration, so the field holds the type's
    ''' default until something assigns it.
    ''' </summary>
    Public NCDComponent1 As NCDController

    'Declarartion of variables used for communication
    Public GPIOA As Integer
    ''' <summary>
    ''' These public Integer fields start at 0 and can be read or written by any code holding a
    ''' reference to the form.
    ''' </summary>
    Public GPIOB As Integer
    Public GPIOC As Integer
    Public GPIOD As Integer
    Public PortA As Integer
    Public PortB As Integer
    Public PortC As Integer
    Public PortD As Integer
    ''' <summary>
    ''' Each of the eight value fields above has an _Old counterpart that also starts at 0.
    ''' Comparing a value with its _Old field therefore shows no difference until one of the two is
    ''' written.
    ''' </summary>
    Public GPIOA_Old As Integer
    Public GPIOB_Old As Integer
    Public GPIOC_Old As Integer
    Public GPIOD_Old As Integer
    Public PortA_Old As Integer
    Public PortB_Old As Integer
    Public PortC_Old As Integer
    Public PortD_Old As Integer
    ''' <summary>
    ''' RelayCounter and AddressIncrement are plain Integers starting at 0, with no bounds enforced
    ''' here. With Visual Basic's default overflow checking, arithmetic that takes them past
    ''' 2147483647 throws OverflowException.
    ''' </summary>
    Public RelayCounter As Integer
    Public AddressIncrement As Integer

End Class
