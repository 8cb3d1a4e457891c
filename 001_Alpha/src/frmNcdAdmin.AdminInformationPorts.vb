' Keeps the admin's serial ports with their selection flags, preserving choices across rescans by
' matching port names, and reports which offered names are stored but unselected; it also supplies
' a per-user settings folder.
Imports System.IO
Imports System.Net.Sockets
Imports System.Web
Imports NCDEnterprise
Imports NCDEnterprise.frmNcdSevice
Imports NCDEnterprise.RegisterInfo
Imports Microsoft.Win32
Imports NCDEnterprise.frmNcdSevice.MailboxInfo

''' <summary>
''' Form to display the NCD Admin tool
''' </summary>
Partial Public Class frmNcdAdmin
    Inherits Form


#Region "Data Members"

    Partial Public Class AdminInformation
        Public Sub UpdateSerialPorts(ByVal ports As PortInfo())

            If ports Is Nothing Then Return
            If ComPorts Is Nothing Then

                ComPorts = ports
                Return
            End If

            ' Copies each stored Selected flag onto the incoming port with the same name, so a
            ' rescan keeps earlier choices; new ports keep their own flag.
            For Each s In ports
                For Each t In ComPorts
                    If s.PortName = t.PortName Then s.Selected = t.Selected
                Next
            Next
            ComPorts = ports
        End Sub

        Public Function GetUnselectedPorts(allPorts As String()) As String()
            If allPorts Is Nothing Then Return Nothing
            If ComPorts Is Nothing Then Return allPorts

            Dim unselected As New ArrayList

            For Each p In allPorts
                For Each s In ComPorts
                    If p = s.PortName And Not s.Selected Then unselected.Add(p)
                Next

            Next
            ' Names absent from ComPorts are dropped: with COM1 selected and COM2 unselected
            ' stored, input {COM2, COM3} returns {COM2}.
            Return unselected.ToArray(GetType(String))
        End Function


        ''' <summary>
        ''' Gets MyDocuments / NCDAdmin
        ''' </summary>
        Public Function GetConfigureInfoPath() As String
            Dim appData As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\NCDAdmin"
            ' CreateDirectory does nothing if the folder exists, so the returned path always
            ' exists.
            IO.Directory.CreateDirectory(appData)
            Return appData
        End Function

        Class PortInfo
            Public PortName As String
            Public Selected As Boolean
        End Class
    End Class
#End Region


End Class
