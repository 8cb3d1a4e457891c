Option Explicit On

Imports NCDEnterprise
Public Class frmPR53_8

    ''' <summary>
    ''' Public and never assigned in this class, so it stays Nothing until set from outside.
    ''' </summary>
    Public NCDComponent1 As NCDController

    Private Sub ReadStateOfOutputs_Click(sender As Object, e As EventArgs) Handles ReadStateOfOutputs.Click


    End Sub

    ''' <summary>
    ''' All four channel sliders run from 0 to 8191, as set in the designer.
    ''' </summary>
    Private Sub Channel1_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel1.Scroll

    End Sub

    Private Sub Channel2_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel2.Scroll


    End Sub

    Private Sub Channel3_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel3.Scroll

    End Sub

    Private Sub Channel4_Scroll(sender As Object, e As ScrollEventArgs) Handles Channel4.Scroll


    End Sub

    Private Sub PR53_8_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
