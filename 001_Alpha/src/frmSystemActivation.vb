''' <summary>
''' Activates a device from an invoice number: the Activate button is enabled once the invoice value
''' is edited after loading, and a successful ActivateDevice call with NCDComponent1 shows a
''' confirmation and closes the form.
''' </summary>
Public Class frmSystemActivation
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' Starts True so value-change events raised while the form initializes don't enable Activate;
    ''' Load clears it.
    ''' </summary>
    Public FormLoading As Boolean = True
    Private Sub frmSystemActivation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FormLoading = False
    End Sub

    Private Sub Count1_ValueChanged(sender As Object, e As EventArgs) Handles Invoice.ValueChanged
        If FormLoading Then Exit Sub
        Activate.Enabled = True
    End Sub


    Private Sub Activate_Click(sender As Object, e As EventArgs) Handles Activate.Click
        If FormLoading Then Exit Sub
        ' If activation fails, the form stays open with no message.
        If NCDLib.Enterprise.Setup.ActivateDevice(NCDComponent1, CUInt(Invoice.Value)) = True Then
            MsgBox("Device Activated Successfully!")
            Me.Close()
        End If
    End Sub
End Class
