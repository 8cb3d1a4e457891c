' Declares the fields of a Windows Forms form. These are a bank of PF labels, UP and DOWN labels,
' a timer, one progress bar and four buttons, plus a controller object, a checksum and two lists.
' Declaring the controls WithEvents lets methods of this class attach to their events with Handles
' clauses. Those bindings follow the field when it is reassigned to a different control.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmAD1216_Quality
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each PF label is Friend, so any code in the same assembly can change its text or colors, not
    ''' only this form.
    ''' </summary>
    Friend WithEvents PF6 As System.Windows.Forms.Label
    Friend WithEvents PF7 As System.Windows.Forms.Label
    Friend WithEvents PF8 As System.Windows.Forms.Label
    Friend WithEvents PF9 As System.Windows.Forms.Label
    Friend WithEvents PF10 As System.Windows.Forms.Label
    Friend WithEvents PF11 As System.Windows.Forms.Label
    Friend WithEvents PF12 As System.Windows.Forms.Label
    Friend WithEvents PF13 As System.Windows.Forms.Label
    Friend WithEvents PF14 As System.Windows.Forms.Label
    Friend WithEvents PF15 As System.Windows.Forms.Label
    Friend WithEvents PF16 As System.Windows.Forms.Label
    Friend WithEvents PF32 As System.Windows.Forms.Label
    Friend WithEvents PF31 As System.Windows.Forms.Label
    Friend WithEvents PF30 As System.Windows.Forms.Label
    Friend WithEvents PF29 As System.Windows.Forms.Label
    Friend WithEvents PF28 As System.Windows.Forms.Label
    Friend WithEvents PF27 As System.Windows.Forms.Label
    Friend WithEvents PF26 As System.Windows.Forms.Label
    Friend WithEvents PF25 As System.Windows.Forms.Label
    Friend WithEvents PF24 As System.Windows.Forms.Label
    Friend WithEvents PF23 As System.Windows.Forms.Label
    Friend WithEvents PF22 As System.Windows.Forms.Label
    Friend WithEvents PF21 As System.Windows.Forms.Label
    Friend WithEvents PF20 As System.Windows.Forms.Label
    Friend WithEvents PF19 As System.Windows.Forms.Label
    Friend WithEvents PF18 As System.Windows.Forms.Label
    Friend WithEvents PF17 As System.Windows.Forms.Label
    Friend WithEvents PF48 As System.Windows.Forms.Label
    Friend WithEvents PF47 As System.Windows.Forms.Label
    Friend WithEvents PF46 As System.Windows.Forms.Label
    Friend WithEvents PF45 As System.Windows.Forms.Label
    Friend WithEvents PF44 As System.Windows.Forms.Label
    Friend WithEvents PF43 As System.Windows.Forms.Label
    Friend WithEvents PF42 As System.Windows.Forms.Label
    Friend WithEvents PF41 As System.Windows.Forms.Label
    Friend WithEvents PF40 As System.Windows.Forms.Label
    Friend WithEvents PF39 As System.Windows.Forms.Label
    Friend WithEvents PF38 As System.Windows.Forms.Label
    Friend WithEvents PF37 As System.Windows.Forms.Label
    Friend WithEvents PF36 As System.Windows.Forms.Label
    Friend WithEvents PF35 As System.Windows.Forms.Label
    Friend WithEvents PF34 As System.Windows.Forms.Label
    Friend WithEvents PF33 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaring the timer only makes it available to Handles Timer1.Tick; this line neither
    ''' creates nor starts it.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    Friend WithEvents DOWN0 As Label
    Friend WithEvents UP0 As Label
    Friend WithEvents UP1 As Label
    Friend WithEvents DOWN1 As Label
    Friend WithEvents UP2 As Label
    Friend WithEvents DOWN2 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Clear As Button
    Friend WithEvents PF0 As Label
    ''' <summary>
    ''' AD0 is the only ProgressBar here. Setting its Value outside Minimum to Maximum throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents AD0 As ProgressBar
    Friend WithEvents Label52 As Label
    Friend WithEvents Skip As Button
    Friend WithEvents Fail As Button
    Friend WithEvents Pass As Button

    '** Global Variable Declarations **'
    Public NCDComponent1 As NCDEnterprise.NCDController 'NCDController Component Object
    ''' <summary>
    ''' As an Integer field it starts at 0, and sums that pass Integer range throw OverflowException
    ''' when overflow checks are on.
    ''' </summary>
    Public Checksum As Integer ' Used for Integrity Check

    ''' <summary>
    ''' Both ArrayLists are Nothing until created, so calling Add or Count first throws
    ''' NullReferenceException. Their items come back as Object and need casting.
    ''' </summary>
    Private PassFailArray As ArrayList
    Private ADInputArray As ArrayList ' Array of momentary A/D outputs

End Class
