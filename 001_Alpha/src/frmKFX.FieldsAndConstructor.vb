' Form state for sending data: a transmit list, a Closed and an Open list for each of eight output
' channels, grid and LED collections, and a loading flag. All are created with the form, the
' constructor builds the designer controls, and Dispose releases the designer's component
' container.
Partial Public Class frmKFX
    Inherits System.Windows.Forms.Form

#Region "CLASS LEVEL OBJECTS"

    Public UsingAPI As Boolean = True
    Private BytesToTransmit As New ArrayList
    Private OutputChannel_1_Closed As New ArrayList
    Private OutputChannel_1_Open As New ArrayList
    Private OutputChannel_2_Closed As New ArrayList
    Private OutputChannel_2_Open As New ArrayList
    Private OutputChannel_3_Closed As New ArrayList
    Private OutputChannel_3_Open As New ArrayList
    Private OutputChannel_4_Closed As New ArrayList
    Private OutputChannel_4_Open As New ArrayList
    Private OutputChannel_5_Closed As New ArrayList
    Private OutputChannel_5_Open As New ArrayList
    Private OutputChannel_6_Closed As New ArrayList
    Private OutputChannel_6_Open As New ArrayList
    Private OutputChannel_7_Closed As New ArrayList
    Private OutputChannel_7_Open As New ArrayList
    Private OutputChannel_8_Closed As New ArrayList
    Private OutputChannel_8_Open As New ArrayList

    Private OutputChannelGrid As New ArrayList
    Private LEDs As New ArrayList

    ''' <summary>
    ''' Starts True when the form is constructed.
    ''' </summary>
    Private FormLoading As Boolean = True
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes base disposal run even if disposing the components throws.
        Try
            ' Components are released only on explicit disposal, and only when the designer
            ' created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
