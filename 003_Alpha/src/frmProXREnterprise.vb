<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmProXREnterprise
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AutoRefreshOff As System.Windows.Forms.Button
    Friend WithEvents LimiterConfiguration As System.Windows.Forms.Button

#Region "Module Variables"
    ''' <summary>
    ''' This controller is declared without WithEvents, so its events cannot be wired with Handles
    ''' clauses. It is declared without New and stays Nothing until something assigns it.
    ''' </summary>
    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' This is a Boolean field, so it starts as False and stays False until it is set.
    ''' </summary>
    Public UsingAPI As Boolean
#End Region

#Region "Module Boolean Variables"
    ''' <summary>
    ''' Like UsingAPI, this starts as False. It is True only after code sets it.
    ''' </summary>
    Public FormLoading As Boolean
#End Region

End Class
