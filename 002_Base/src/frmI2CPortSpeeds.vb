' Form exposing a public controller field; its Load handler runs no code.
Option Strict On
Option Explicit On
Option Infer Off

Public Class frmI2CPortSpeeds

    Public NCDComponent1 As NCDEnterprise.NCDController

    Private Sub frmI2CPortSpeeds_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
