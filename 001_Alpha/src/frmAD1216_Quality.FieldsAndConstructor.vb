' Holds state for a Windows Forms quality-test form: boolean flags that start False (except
' UsingAPI, which starts True) and a TestResult string that reads "Skip" until other code sets it.
Imports System.IO.Ports
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports NationalControlDevices
Imports System.Net.Mail

Partial Public Class frmAD1216_Quality
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim DeviceUp0 As Boolean = False
    Dim DeviceUp1 As Boolean = False
    Dim DeviceUp2 As Boolean = False
    Dim DeviceDown0 As Boolean = False
    Dim DeviceDown1 As Boolean = False
    Dim DeviceDown2 As Boolean = False
    Dim Active0 As Boolean = False
    Dim Active1 As Boolean = False
    Dim Active2 As Boolean = False
    Dim Test85 As Boolean = False
    Dim Test86 As Boolean = False
    Public UsingAPI As Boolean = True

    Public TestResult As String = "Skip"

    ''' <summary>
    ''' InitializeComponent must run first so the designer-built controls exist before other form
    ''' code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form's Dispose run even if disposing the component list throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
