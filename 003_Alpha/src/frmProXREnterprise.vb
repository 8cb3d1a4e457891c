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
    ''' True until Load has read port 1 bank 1, so the designer's Bank value starts no read.
    ''' </summary>
    Public FormLoading As Boolean = True
#End Region

End Class
