Imports NCDEnterprise
Imports System.IO.Ports

Public Class frmSensorConfigurationServer
    ''' <summary>
    ''' Controls stay Nothing until InitializeComponent runs, so keep it first.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
