''' <summary>
''' Edits an 8-bit value through eight clickable bit controls and a scroll bar, showing it at once
''' in binary, hex and decimal. The public GPIO field is the shared value: set it before the form is
''' shown and read it back afterwards. PushValue copies GPIO out to the bit controls, and RefreshUI
''' rebuilds the value from those controls into GPIO, the readouts and the scroll bar. Load and
''' scrolling call PushValue and then RefreshUI, while a bit click calls only RefreshUI.
''' </summary>
Public Class frmBinaryEditor
    ''' <summary>
    ''' Only bits 0 to 7 are shown or rebuilt, so RefreshUI keeps just the low eight bits of
    ''' whatever the caller stored here.
    ''' </summary>
    Public GPIO As Integer

    Sub New()
        ' call the designer generated sub
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Scroll.Value is set first, so a GPIO outside the scroll bar's Minimum to Maximum range
    ''' raises an exception before any bits are shown.
    ''' </summary>
    Private Sub frmBinaryEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Scroll.Value = GPIO
        Call PushValue()
        Call RefreshUI()
    End Sub

    ''' <summary>
    ''' Each bit control shows "1" when its mask matches. For example, 165 sets GPIO7, GPIO5, GPIO2
    ''' and GPIO0.
    ''' </summary>
    Sub PushValue()
        If (GPIO And 128) = 128 Then
            GPIO7.Text = "1"
        Else
            GPIO7.Text = "0"
        End If
        If (GPIO And 64) = 64 Then
            GPIO6.Text = "1"
        Else
            GPIO6.Text = "0"
        End If
        If (GPIO And 32) = 32 Then
            GPIO5.Text = "1"
        Else
            GPIO5.Text = "0"
        End If
        If (GPIO And 16) = 16 Then
            GPIO4.Text = "1"
        Else
            GPIO4.Text = "0"
        End If
        If (GPIO And 8) = 8 Then
            GPIO3.Text = "1"
        Else
            GPIO3.Text = "0"
        End If
        If (GPIO And 4) = 4 Then
            GPIO2.Text = "1"
        Else
            GPIO2.Text = "0"
        End If
        If (GPIO And 2) = 2 Then
            GPIO1.Text = "1"
        Else
            GPIO1.Text = "0"
        End If
        If (GPIO And 1) = 1 Then
            GPIO0.Text = "1"
        Else
            GPIO0.Text = "0"
        End If
        ' Each tag shows the place value of its bit when the bit is set, otherwise 0. For 165,
        ' Tag7 shows 128, Tag5 shows 32, Tag2 shows 4, Tag0 shows 1 and the rest show 0.
        Tag7.Text = (GPIO And 128).ToString()
        Tag6.Text = (GPIO And 64).ToString()
        Tag5.Text = (GPIO And 32).ToString()
        Tag4.Text = (GPIO And 16).ToString()
        Tag3.Text = (GPIO And 8).ToString()
        Tag2.Text = (GPIO And 4).ToString()
        Tag1.Text = (GPIO And 2).ToString()
        Tag0.Text = (GPIO And 1).ToString()
    End Sub

    ''' <summary>
    ''' Text that is not exactly "0" becomes "0", so a control with any other text ends up clear
    ''' after one click.
    ''' </summary>
    Private Sub GPIO7_Click(sender As Object, e As EventArgs) Handles GPIO7.Click
        If GPIO7.Text = "0" Then
            GPIO7.Text = "1"
        Else
            GPIO7.Text = "0"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIO6_Click(sender As Object, e As EventArgs) Handles GPIO6.Click
        If GPIO6.Text = "0" Then
            GPIO6.Text = "1"
        Else
            GPIO6.Text = "0"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIO5_Click(sender As Object, e As EventArgs) Handles GPIO5.Click
        If GPIO5.Text = "0" Then
            GPIO5.Text = "1"
        Else
            GPIO5.Text = "0"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIO4_Click(sender As Object, e As EventArgs) Handles GPIO4.Click
        If GPIO4.Text = "0" Then
            GPIO4.Text = "1"
        Else
            GPIO4.Text = "0"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIO3_Click(sender As Object, e As EventArgs) Handles GPIO3.Click
        If GPIO3.Text = "0" Then
            GPIO3.Text = "1"
        Else
            GPIO3.Text = "0"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIO2_Click(sender As Object, e As EventArgs) Handles GPIO2.Click
        If GPIO2.Text = "0" Then
            GPIO2.Text = "1"
        Else
            GPIO2.Text = "0"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIO1_Click(sender As Object, e As EventArgs) Handles GPIO1.Click
        If GPIO1.Text = "0" Then
            GPIO1.Text = "1"
        Else
            GPIO1.Text = "0"
        End If
        RefreshUI()
    End Sub

    Private Sub GPIO0_Click(sender As Object, e As EventArgs) Handles GPIO0.Click
        If GPIO0.Text = "0" Then
            GPIO0.Text = "1"
        Else
            GPIO0.Text = "0"
        End If
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Adds the place value of every control reading "1". For example, GPIO7 and GPIO0 set give 128
    ''' + 1 = 129.
    ''' </summary>
    Public Sub RefreshUI()
        Dim dec As Integer
        If GPIO7.Text = "1" Then
            dec += 128
        End If
        If GPIO6.Text = "1" Then
            dec += 64
        End If
        If GPIO5.Text = "1" Then
            dec += 32
        End If
        If GPIO4.Text = "1" Then
            dec += 16
        End If
        If GPIO3.Text = "1" Then
            dec += 8
        End If
        If GPIO2.Text = "1" Then
            dec += 4
        End If
        If GPIO1.Text = "1" Then
            dec += 2
        End If
        If GPIO0.Text = "1" Then
            dec += 1
        End If
        ' The sum is at most 255, so the CByte conversion cannot overflow.
        BinValue.Text = NCDLib.Math.DecToBinaryStringStandard(CByte(dec))
        HexValue.Text = NCDLib.Math.DecToHexString(CByte(dec))
        DecValue.Text = dec.ToString()
        GPIO = dec
        ' Setting Value in code does not raise the Scroll event, so this does not re-enter
        ' Scroll_Scroll.
        Scroll.Value = dec
    End Sub

    ''' <summary>
    ''' Stores the scroll position in GPIO and leaves the form open.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        GPIO = Scroll.Value
    End Sub

    ''' <summary>
    ''' Closes the form. GPIO keeps whatever the last click or scroll gave it.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub Scroll_Scroll(sender As Object, e As ScrollEventArgs) Handles Scroll.Scroll
        ' NewValue is copied in because Value still holds the old position while the Scroll event
        ' runs.
        Scroll.Value = e.NewValue
        GPIO = Scroll.Value
        Call PushValue()
        Call RefreshUI()
    End Sub
End Class
