' Turns a picture on the form into 1-bit column bytes and sends them through an NCDController. It
' can send them band by band for display, or in 16-byte chunks written at rising addresses.
' GetImageByte does the conversion for every handler: it packs one 8-pixel-tall column of a band
' into one byte, and there are 8 bands of 128 columns. Each write is followed by one ReadByteAPI
' call, whose result is only printed to the debug output.
Imports NCDEnterprise

Public Class frmOLED_Manager

    ''' <summary>
    ''' Never assigned in this class, so it must be set before any button handler runs.
    ''' </summary>
    Public NCDComponent1 As NCDController
    Public ImageX As Array, ImageY As Array

    Private Sub frmOLED_Manager_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
    Private Sub SendImage_Click(sender As Object, e As EventArgs) Handles SendImage.Click
        Dim Y8 As Byte = 0
        ' Holds 131 bytes: three fixed header bytes, then 128 column bytes at indexes 3 to 130.
        ' The header persists between bands because only index 3 onward is rewritten.
        Dim ImageBytes(130) As Byte

        ImageBytes(0) = &HBE
        ImageBytes(1) = &H3C
        ImageBytes(2) = 64

        For Y = 0 To 7
            ' Each band is preceded by a three-byte command carrying the band index Y. Band 0
            ' covers pixel rows 0 to 7 and band 7 covers rows 56 to 63.
            WriteBytesAPI(NCDComponent1, True, New Byte() {20, 0, Y})
            Debug.Print(ReadByteAPI(NCDComponent1, True).ToString)

            For X = 0 To 127
                ImageBytes(X + 3) = GetImageByte(Image.Image, X, Y)
            Next
            WriteBytesAPI(NCDComponent1, True, ImageBytes)
            Debug.Print(ReadByteAPI(NCDComponent1, True).ToString)
        Next
    End Sub
    ''' <summary>
    ''' Packs the pixels at column x, rows Y*8 to Y*8+7, into one byte, with the top row as bit 0. A
    ''' pixel whose red channel is 0 sets its bit. For example, if only rows Y*8 and Y*8+2 have zero
    ''' red, the result is 1+4=5. The picture must be at least x+1 wide and Y*8+8 tall, or GetPixel
    ''' throws.
    ''' </summary>
    Function GetImageByte(Pic As Image, x As Integer, Y As Integer)
        Dim bmp As Bitmap
        Dim Pixel As Color

        bmp = New Bitmap(Pic)
        GetImageByte = 0

        Pixel = bmp.GetPixel(x, Y * 8)
        Dim PColor As Integer = Pixel.R & Pixel.G & Pixel.B
        If Pixel.R = 0 Then GetImageByte = GetImageByte + 1
        Pixel = Nothing

        Pixel = bmp.GetPixel(x, (Y * 8) + 1)
        PColor = Pixel.R & Pixel.G & Pixel.B
        If Pixel.R = 0 Then GetImageByte = GetImageByte + 2
        Pixel = Nothing

        Pixel = bmp.GetPixel(x, (Y * 8) + 2)
        PColor = Pixel.R & Pixel.G & Pixel.B
        If Pixel.R = 0 Then GetImageByte = GetImageByte + 4
        Pixel = Nothing

        Pixel = bmp.GetPixel(x, (Y * 8) + 3)
        PColor = Pixel.R & Pixel.G & Pixel.B
        If Pixel.R = 0 Then GetImageByte = GetImageByte + 8
        Pixel = Nothing

        Pixel = bmp.GetPixel(x, (Y * 8) + 4)
        PColor = Pixel.R & Pixel.G & Pixel.B
        If Pixel.R = 0 Then GetImageByte = GetImageByte + 16
        Pixel = Nothing

        Pixel = bmp.GetPixel(x, (Y * 8) + 5)
        PColor = Pixel.R & Pixel.G & Pixel.B
        If Pixel.R = 0 Then GetImageByte = GetImageByte + 32
        Pixel = Nothing

        Pixel = bmp.GetPixel(x, (Y * 8) + 6)
        PColor = Pixel.R & Pixel.G & Pixel.B
        If Pixel.R = 0 Then GetImageByte = GetImageByte + 64
        Pixel = Nothing

        Pixel = bmp.GetPixel(x, (Y * 8) + 7)
        PColor = Pixel.R & Pixel.G & Pixel.B
        If Pixel.R = 0 Then GetImageByte = GetImageByte + 128
        Pixel = Nothing
        ' Releases the Bitmap copy made above; the source picture itself is untouched.
        bmp.Dispose()
    End Function
    Private Sub Reboot_Click(sender As Object, e As EventArgs) Handles Reboot.Click
        Enterprise.Setup.Reboot_Soft(NCDComponent1)

    End Sub

    Private Sub StoreImage_Click(sender As Object, e As EventArgs) Handles StoreImage.Click
        StoreImage.Enabled = False
        Dim Y8 As Byte = 0
        ' Holds 22 bytes: five header bytes, then 16 column bytes at indexes 5 to 20. Index 21 is
        ' never written and stays 0.
        Dim ImageBytes(22 - 1) As Byte

        ' Address starts at 0 on each click and grows by 16 per chunk, giving 0, 16, ..., 1008.
        ' For example, band 1 at X=32 is chunk 10, at address 160.
        Dim Address, Zero As Integer
        For Zero = 0 To 7
            For X = 0 To 127 Step 16

                ImageBytes(0) = 254
                ImageBytes(1) = 53
                ImageBytes(2) = 0
                ' The address goes out as two bytes, the GetMSB result before the GetLSB result.
                ImageBytes(3) = NCDLib.Math.GetMSB(Address)
                ImageBytes(4) = NCDLib.Math.GetLSB(Address)

                For LinearX = 0 To 15
                    ' Fills columns X to X+15 of band Zero, so the X steps 0 to 112 cover all 128
                    ' columns in 8 chunks.
                    ImageBytes(LinearX + 5) = GetImageByte(Image.Image, X + LinearX, Zero)
                Next
                WriteBytesAPI(NCDComponent1, True, ImageBytes)
                Debug.Print(ReadByteAPI(NCDComponent1, True).ToString)

                Debug.Print("Linear: " & Address.ToString & " " & X.ToString & " " & Zero.ToString)

                Address += 16

            Next
        Next
        ' Re-enabled only after all 64 chunk writes have finished.
        StoreImage.Enabled = True

    End Sub

    Private Sub Image_Click(sender As Object, e As EventArgs) Handles Image.Click

    End Sub

    ''' <summary>
    ''' Does the same band-by-band send as SendImage_Click, but reads pixels from Image2.
    ''' </summary>
    Private Sub SendImage2_Click(sender As Object, e As EventArgs) Handles SendImage2.Click
        Dim Y8 As Byte = 0
        Dim ImageBytes(130) As Byte

        ImageBytes(0) = &HBE
        ImageBytes(1) = &H3C
        ImageBytes(2) = 64

        For Y = 0 To 7
            WriteBytesAPI(NCDComponent1, True, New Byte() {20, 0, Y})
            Debug.Print(ReadByteAPI(NCDComponent1, True).ToString)

            For X = 0 To 127
                ImageBytes(X + 3) = GetImageByte(Image2.Image, X, Y)
            Next
            WriteBytesAPI(NCDComponent1, True, ImageBytes)
            Debug.Print(ReadByteAPI(NCDComponent1, True).ToString)
        Next
    End Sub
    ''' <summary>
    ''' Does the same chunked, addressed store as StoreImage_Click, but reads pixels from Image2 and
    ''' disables its own button instead.
    ''' </summary>
    Private Sub StoreImage2_Click(sender As Object, e As EventArgs) Handles StoreImage2.Click
        StoreImage2.Enabled = False
        Dim Y8 As Byte = 0
        Dim ImageBytes(22 - 1) As Byte

        Dim Address, Zero As Integer
        For Zero = 0 To 7
            For X = 0 To 127 Step 16

                ImageBytes(0) = 254
                ImageBytes(1) = 53
                ImageBytes(2) = 0
                ImageBytes(3) = NCDLib.Math.GetMSB(Address)
                ImageBytes(4) = NCDLib.Math.GetLSB(Address)

                For LinearX = 0 To 15
                    ImageBytes(LinearX + 5) = GetImageByte(Image2.Image, X + LinearX, Zero)
                Next
                WriteBytesAPI(NCDComponent1, True, ImageBytes)
                Debug.Print(ReadByteAPI(NCDComponent1, True).ToString)

                Debug.Print("Linear: " & Address.ToString & " " & X.ToString & " " & Zero.ToString)

                Address += 16

            Next
        Next
        StoreImage2.Enabled = True

    End Sub
End Class
