''' <summary>
''' frmNcdAdmin2 "endNode (ASM Series)": an image from Firmware\endNode on the endNode's PIC18F46K22, as its endNode
''' picker programs it.
''' </summary>
Public Class frmBurnendNode
    Inherits frmBurnFirmware

    Public Sub New()
        MyBase.New("endNode (ASM Series)", "endNode\", "PIC18F46K22")
    End Sub
End Class
