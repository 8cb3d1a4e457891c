''' <summary>
''' The test of the relay controller series that frmNcdAdmin and frmNcdAdmin2 launch by series name (ProXR,
''' Fusion, Taralist, Reactor): frmR8xR4x_Quality's relay cycling and verdict buttons, with every relay size the
''' callers pass (RelaysSelected 1 to 64) and its Program/Run jumper test shown. That test passes once the
''' controller has answered the 2-way test (254, 33) both in run mode (85) and in program mode (86), so the
''' operator has moved the jumper both ways.
''' </summary>
Public Class frmRelaySeries_Quality
    Inherits frmR8xR4x_Quality

    Private Sub frmRelaySeries_Quality_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each Size As RadioButton In {Relay1, Relay2, Relay16, Relay24, Relay32, Relay40, Relay48, Relay56, Relay64}
            Size.Visible = True
        Next
        GroupBox1.Visible = True
        Label2.Visible = True
        Label3.Visible = True
    End Sub

    ''' <summary>
    ''' Runs after the relay step of the same tick; the relay command has no reply, so the 2-way reply read here
    ''' is the only byte waiting.
    ''' </summary>
    Private Sub JumperTest_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Label3.Text = "PASS" Then Exit Sub
        NCDComponent1.Purge()
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(33)
        Dim Reply As Integer = NCDComponent1.ReadByte()
        If Reply = 85 Then Test85 = True
        If Reply = 86 Then Test86 = True
        If Test85 And Test86 Then
            Label3.Text = "PASS"
            Label3.ForeColor = Color.Green
        End If
    End Sub
End Class
