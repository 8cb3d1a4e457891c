' Sets the Maximum of forty-eight controls, AD1 through AD48, to the full-scale value of either an
' 8-bit or a 12-bit reading. This makes each control's range match the resolution of the values it
' shows. Both methods overwrite the same property on the same controls, so whichever runs last
' decides the scale. Neither method touches any other property of the controls.
Partial Public Class frmAD1216_Quality
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The largest unsigned 8-bit value is 2^8 - 1 = 255, so a reading of 255 fills a control and
    ''' 128 fills about half of it.
    ''' </summary>
    Public Sub Setup8BitMeters()
        AD1.Maximum = 255 : AD2.Maximum = 255 : AD3.Maximum = 255 : AD4.Maximum = 255 : AD5.Maximum = 255 : AD6.Maximum = 255 : AD7.Maximum = 255 : AD8.Maximum = 255 : AD9.Maximum = 255 : AD10.Maximum = 255
        AD11.Maximum = 255 : AD12.Maximum = 255 : AD13.Maximum = 255 : AD14.Maximum = 255 : AD15.Maximum = 255 : AD16.Maximum = 255 : AD17.Maximum = 255 : AD18.Maximum = 255 : AD19.Maximum = 255 : AD20.Maximum = 255
        AD21.Maximum = 255 : AD22.Maximum = 255 : AD23.Maximum = 255 : AD24.Maximum = 255 : AD25.Maximum = 255 : AD26.Maximum = 255 : AD27.Maximum = 255 : AD28.Maximum = 255 : AD29.Maximum = 255 : AD30.Maximum = 255
        AD31.Maximum = 255 : AD32.Maximum = 255 : AD33.Maximum = 255 : AD34.Maximum = 255 : AD35.Maximum = 255 : AD36.Maximum = 255 : AD37.Maximum = 255 : AD38.Maximum = 255 : AD39.Maximum = 255 : AD40.Maximum = 255
        AD41.Maximum = 255 : AD42.Maximum = 255 : AD43.Maximum = 255 : AD44.Maximum = 255 : AD45.Maximum = 255 : AD46.Maximum = 255 : AD47.Maximum = 255 : AD48.Maximum = 255
    End Sub

    ''' <summary>
    ''' The 12-bit full scale is 2^12 - 1 = 4095. An 8-bit reading of 255 shown after this call
    ''' fills only about 6 percent, so call the method that matches the data's resolution.
    ''' </summary>
    Public Sub Setup12BitMeters()
        AD1.Maximum = 4095 : AD2.Maximum = 4095 : AD3.Maximum = 4095 : AD4.Maximum = 4095 : AD5.Maximum = 4095 : AD6.Maximum = 4095 : AD7.Maximum = 4095 : AD8.Maximum = 4095 : AD9.Maximum = 4095 : AD10.Maximum = 4095
        AD11.Maximum = 4095 : AD12.Maximum = 4095 : AD13.Maximum = 4095 : AD14.Maximum = 4095 : AD15.Maximum = 4095 : AD16.Maximum = 4095 : AD17.Maximum = 4095 : AD18.Maximum = 4095 : AD19.Maximum = 4095 : AD20.Maximum = 4095
        AD21.Maximum = 4095 : AD22.Maximum = 4095 : AD23.Maximum = 4095 : AD24.Maximum = 4095 : AD25.Maximum = 4095 : AD26.Maximum = 4095 : AD27.Maximum = 4095 : AD28.Maximum = 4095 : AD29.Maximum = 4095 : AD30.Maximum = 4095
        AD31.Maximum = 4095 : AD32.Maximum = 4095 : AD33.Maximum = 4095 : AD34.Maximum = 4095 : AD35.Maximum = 4095 : AD36.Maximum = 4095 : AD37.Maximum = 4095 : AD38.Maximum = 4095 : AD39.Maximum = 4095 : AD40.Maximum = 4095
        AD41.Maximum = 4095 : AD42.Maximum = 4095 : AD43.Maximum = 4095 : AD44.Maximum = 4095 : AD45.Maximum = 4095 : AD46.Maximum = 4095 : AD47.Maximum = 4095 : AD48.Maximum = 4095
    End Sub

End Class
