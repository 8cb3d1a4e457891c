' Packs the on-screen state of this relay form into single bytes, one bit per control. The four
' GPIO calculators each read eight controls of one letter group and set a bit for each control
' whose text is "Input". The three Port functions do the same for relay status labels 1 to 24,
' eight per byte, setting a bit for each label reading "On". Nothing here writes to the controls;
' each function reads them at call time.
Partial Public Class frmI2CRelayControl
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


#Region " Form Load and Closing "

    ''' <summary>
    ''' FormLoading is cleared only after RefreshUI returns, so it stays set for the whole initial
    ''' refresh.
    ''' </summary>
    Private Sub frmMCP23008_Relay_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        RefreshUI()

        FormLoading = False
    End Sub

#End Region

#Region "Binary Calculator Methods"

    ''' <summary>
    ''' GPIOA0 gives bit 0 (weight 1) up to GPIOA7 for bit 7 (weight 128). For example, GPIOA0 and
    ''' GPIOA3 set to "Input" give 1 + 8 = 9. Each weight is added at most once, so the total tops
    ''' out at 255 and always fits in a Byte.
    ''' </summary>
    Public Function BinaryCalculatorA() As Byte

        ' A Byte starts at 0, so when no control reads "Input" the function returns 0.
        Dim DataByte As Byte

        If GPIOA0.Text = "Input" Then DataByte += 1
        If GPIOA1.Text = "Input" Then DataByte += 2
        If GPIOA2.Text = "Input" Then DataByte += 4
        If GPIOA3.Text = "Input" Then DataByte += 8
        If GPIOA4.Text = "Input" Then DataByte += 16
        If GPIOA5.Text = "Input" Then DataByte += 32
        If GPIOA6.Text = "Input" Then DataByte += 64
        If GPIOA7.Text = "Input" Then DataByte += 128

        Return DataByte
    End Function
    ''' <summary>
    ''' Same packing as BinaryCalculatorA, using GPIOB0 (bit 0) through GPIOB7 (bit 7).
    ''' </summary>
    Public Function BinaryCalculatorB() As Byte

        Dim DataByte As Byte

        If GPIOB0.Text = "Input" Then DataByte += 1
        If GPIOB1.Text = "Input" Then DataByte += 2
        If GPIOB2.Text = "Input" Then DataByte += 4
        If GPIOB3.Text = "Input" Then DataByte += 8
        If GPIOB4.Text = "Input" Then DataByte += 16
        If GPIOB5.Text = "Input" Then DataByte += 32
        If GPIOB6.Text = "Input" Then DataByte += 64
        If GPIOB7.Text = "Input" Then DataByte += 128

        Return DataByte

    End Function

    ''' <summary>
    ''' Same packing, using GPIOC0 through GPIOC7.
    ''' </summary>
    Public Function BinaryCalculatorC() As Byte

        Dim DataByte As Byte

        If GPIOC0.Text = "Input" Then DataByte += 1
        If GPIOC1.Text = "Input" Then DataByte += 2
        If GPIOC2.Text = "Input" Then DataByte += 4
        If GPIOC3.Text = "Input" Then DataByte += 8
        If GPIOC4.Text = "Input" Then DataByte += 16
        If GPIOC5.Text = "Input" Then DataByte += 32
        If GPIOC6.Text = "Input" Then DataByte += 64
        If GPIOC7.Text = "Input" Then DataByte += 128

        Return DataByte

    End Function

    ''' <summary>
    ''' Same packing, using GPIOD0 through GPIOD7.
    ''' </summary>
    Public Function BinaryCalculatorD() As Byte

        Dim DataByte As Byte

        If GPIOD0.Text = "Input" Then DataByte += 1
        If GPIOD1.Text = "Input" Then DataByte += 2
        If GPIOD2.Text = "Input" Then DataByte += 4
        If GPIOD3.Text = "Input" Then DataByte += 8
        If GPIOD4.Text = "Input" Then DataByte += 16
        If GPIOD5.Text = "Input" Then DataByte += 32
        If GPIOD6.Text = "Input" Then DataByte += 64
        If GPIOD7.Text = "Input" Then DataByte += 128

        Return DataByte

    End Function

    ''' <summary>
    ''' Relay 1 gives bit 0 and relay 8 gives bit 7. For example, relays 2 and 8 "On" give 2 + 128 =
    ''' 130.
    ''' </summary>
    Public Function PortABinary() As Byte

        Dim DataByte As Byte

        If RelayStatus1.Text = "On" Then DataByte += 1
        If RelayStatus2.Text = "On" Then DataByte += 2
        If RelayStatus3.Text = "On" Then DataByte += 4
        If RelayStatus4.Text = "On" Then DataByte += 8
        If RelayStatus5.Text = "On" Then DataByte += 16
        If RelayStatus6.Text = "On" Then DataByte += 32
        If RelayStatus7.Text = "On" Then DataByte += 64
        If RelayStatus8.Text = "On" Then DataByte += 128

        Return DataByte

    End Function


    ''' <summary>
    ''' Relay 9 maps to bit 0 here, so relay n sets bit n - 9.
    ''' </summary>
    Public Function PortBBinary() As Byte

        Dim DataByte As Byte

        If RelayStatus9.Text = "On" Then DataByte += 1
        If RelayStatus10.Text = "On" Then DataByte += 2
        If RelayStatus11.Text = "On" Then DataByte += 4
        If RelayStatus12.Text = "On" Then DataByte += 8
        If RelayStatus13.Text = "On" Then DataByte += 16
        If RelayStatus14.Text = "On" Then DataByte += 32
        If RelayStatus15.Text = "On" Then DataByte += 64
        If RelayStatus16.Text = "On" Then DataByte += 128

        Return DataByte

    End Function

    ''' <summary>
    ''' Relays 17 to 24 map to bits 0 to 7, so relay 20 alone gives 8.
    ''' </summary>
    Public Function PortCBinary() As Byte

        Dim DataByte As Byte

        If RelayStatus17.Text = "On" Then DataByte += 1
        If RelayStatus18.Text = "On" Then DataByte += 2
        If RelayStatus19.Text = "On" Then DataByte += 4
        If RelayStatus20.Text = "On" Then DataByte += 8
        If RelayStatus21.Text = "On" Then DataByte += 16
        If RelayStatus22.Text = "On" Then DataByte += 32
        If RelayStatus23.Text = "On" Then DataByte += 64
        If RelayStatus24.Text = "On" Then DataByte += 128

        Return DataByte

    End Function

#End Region


End Class
