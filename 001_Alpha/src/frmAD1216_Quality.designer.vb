Partial Class frmAD1216_Quality
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAD1216_Quality))
        Me.ADT8 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AD8 = New System.Windows.Forms.ProgressBar()
        Me.ADT7 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AD7 = New System.Windows.Forms.ProgressBar()
        Me.ADT6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AD6 = New System.Windows.Forms.ProgressBar()
        Me.ADT5 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AD5 = New System.Windows.Forms.ProgressBar()
        Me.ADT4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AD4 = New System.Windows.Forms.ProgressBar()
        Me.ADT3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AD3 = New System.Windows.Forms.ProgressBar()
        Me.ADT2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AD2 = New System.Windows.Forms.ProgressBar()
        Me.ADT1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AD1 = New System.Windows.Forms.ProgressBar()
        Me.ADT16 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.AD16 = New System.Windows.Forms.ProgressBar()
        Me.ADT15 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.AD15 = New System.Windows.Forms.ProgressBar()
        Me.ADT14 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.AD14 = New System.Windows.Forms.ProgressBar()
        Me.ADT13 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AD13 = New System.Windows.Forms.ProgressBar()
        Me.ADT12 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.AD12 = New System.Windows.Forms.ProgressBar()
        Me.ADT11 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.AD11 = New System.Windows.Forms.ProgressBar()
        Me.ADT10 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.AD10 = New System.Windows.Forms.ProgressBar()
        Me.ADT9 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.AD9 = New System.Windows.Forms.ProgressBar()
        Me.ADT32 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.AD32 = New System.Windows.Forms.ProgressBar()
        Me.ADT31 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.AD31 = New System.Windows.Forms.ProgressBar()
        Me.ADT30 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.AD30 = New System.Windows.Forms.ProgressBar()
        Me.ADT29 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.AD29 = New System.Windows.Forms.ProgressBar()
        Me.ADT28 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.AD28 = New System.Windows.Forms.ProgressBar()
        Me.ADT27 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.AD27 = New System.Windows.Forms.ProgressBar()
        Me.ADT26 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.AD26 = New System.Windows.Forms.ProgressBar()
        Me.ADT25 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.AD25 = New System.Windows.Forms.ProgressBar()
        Me.ADT24 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.AD24 = New System.Windows.Forms.ProgressBar()
        Me.ADT23 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.AD23 = New System.Windows.Forms.ProgressBar()
        Me.ADT22 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.AD22 = New System.Windows.Forms.ProgressBar()
        Me.ADT21 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.AD21 = New System.Windows.Forms.ProgressBar()
        Me.ADT20 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.AD20 = New System.Windows.Forms.ProgressBar()
        Me.ADT19 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.AD19 = New System.Windows.Forms.ProgressBar()
        Me.ADT18 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.AD18 = New System.Windows.Forms.ProgressBar()
        Me.ADT17 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.AD17 = New System.Windows.Forms.ProgressBar()
        Me.ADT48 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.AD48 = New System.Windows.Forms.ProgressBar()
        Me.ADT47 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.AD47 = New System.Windows.Forms.ProgressBar()
        Me.ADT46 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.AD46 = New System.Windows.Forms.ProgressBar()
        Me.ADT45 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.AD45 = New System.Windows.Forms.ProgressBar()
        Me.ADT44 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.AD44 = New System.Windows.Forms.ProgressBar()
        Me.ADT43 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.AD43 = New System.Windows.Forms.ProgressBar()
        Me.ADT42 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.AD42 = New System.Windows.Forms.ProgressBar()
        Me.ADT41 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.AD41 = New System.Windows.Forms.ProgressBar()
        Me.ADT40 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.AD40 = New System.Windows.Forms.ProgressBar()
        Me.ADT39 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.AD39 = New System.Windows.Forms.ProgressBar()
        Me.ADT38 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.AD38 = New System.Windows.Forms.ProgressBar()
        Me.ADT37 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.AD37 = New System.Windows.Forms.ProgressBar()
        Me.ADT36 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.AD36 = New System.Windows.Forms.ProgressBar()
        Me.ADT35 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.AD35 = New System.Windows.Forms.ProgressBar()
        Me.ADT34 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.AD34 = New System.Windows.Forms.ProgressBar()
        Me.ADT33 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.AD33 = New System.Windows.Forms.ProgressBar()
        Me.MD0 = New System.Windows.Forms.CheckBox()
        Me.MD1 = New System.Windows.Forms.CheckBox()
        Me.MD2 = New System.Windows.Forms.CheckBox()
        Me.chkLoop = New System.Windows.Forms.CheckBox()
        Me.BIT8A = New System.Windows.Forms.Button()
        Me.BIT12A = New System.Windows.Forms.Button()
        Me.BIT8B = New System.Windows.Forms.Button()
        Me.BIT12B = New System.Windows.Forms.Button()
        Me.BIT12C = New System.Windows.Forms.Button()
        Me.BIT8C = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.PF1 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.PF2 = New System.Windows.Forms.Label()
        Me.PF3 = New System.Windows.Forms.Label()
        Me.PF4 = New System.Windows.Forms.Label()
        Me.PF5 = New System.Windows.Forms.Label()
        Me.PF6 = New System.Windows.Forms.Label()
        Me.PF7 = New System.Windows.Forms.Label()
        Me.PF8 = New System.Windows.Forms.Label()
        Me.PF9 = New System.Windows.Forms.Label()
        Me.PF10 = New System.Windows.Forms.Label()
        Me.PF11 = New System.Windows.Forms.Label()
        Me.PF12 = New System.Windows.Forms.Label()
        Me.PF13 = New System.Windows.Forms.Label()
        Me.PF14 = New System.Windows.Forms.Label()
        Me.PF15 = New System.Windows.Forms.Label()
        Me.PF16 = New System.Windows.Forms.Label()
        Me.PF32 = New System.Windows.Forms.Label()
        Me.PF31 = New System.Windows.Forms.Label()
        Me.PF30 = New System.Windows.Forms.Label()
        Me.PF29 = New System.Windows.Forms.Label()
        Me.PF28 = New System.Windows.Forms.Label()
        Me.PF27 = New System.Windows.Forms.Label()
        Me.PF26 = New System.Windows.Forms.Label()
        Me.PF25 = New System.Windows.Forms.Label()
        Me.PF24 = New System.Windows.Forms.Label()
        Me.PF23 = New System.Windows.Forms.Label()
        Me.PF22 = New System.Windows.Forms.Label()
        Me.PF21 = New System.Windows.Forms.Label()
        Me.PF20 = New System.Windows.Forms.Label()
        Me.PF19 = New System.Windows.Forms.Label()
        Me.PF18 = New System.Windows.Forms.Label()
        Me.PF17 = New System.Windows.Forms.Label()
        Me.PF48 = New System.Windows.Forms.Label()
        Me.PF47 = New System.Windows.Forms.Label()
        Me.PF46 = New System.Windows.Forms.Label()
        Me.PF45 = New System.Windows.Forms.Label()
        Me.PF44 = New System.Windows.Forms.Label()
        Me.PF43 = New System.Windows.Forms.Label()
        Me.PF42 = New System.Windows.Forms.Label()
        Me.PF41 = New System.Windows.Forms.Label()
        Me.PF40 = New System.Windows.Forms.Label()
        Me.PF39 = New System.Windows.Forms.Label()
        Me.PF38 = New System.Windows.Forms.Label()
        Me.PF37 = New System.Windows.Forms.Label()
        Me.PF36 = New System.Windows.Forms.Label()
        Me.PF35 = New System.Windows.Forms.Label()
        Me.PF34 = New System.Windows.Forms.Label()
        Me.PF33 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DOWN0 = New System.Windows.Forms.Label()
        Me.UP0 = New System.Windows.Forms.Label()
        Me.UP1 = New System.Windows.Forms.Label()
        Me.DOWN1 = New System.Windows.Forms.Label()
        Me.UP2 = New System.Windows.Forms.Label()
        Me.DOWN2 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Clear = New System.Windows.Forms.Button()
        Me.PF0 = New System.Windows.Forms.Label()
        Me.AD0 = New System.Windows.Forms.ProgressBar()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Skip = New System.Windows.Forms.Button()
        Me.Fail = New System.Windows.Forms.Button()
        Me.Pass = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ADT8
        '
        Me.ADT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT8.Location = New System.Drawing.Point(214, 194)
        Me.ADT8.Name = "ADT8"
        Me.ADT8.Size = New System.Drawing.Size(83, 20)
        Me.ADT8.TabIndex = 316
        Me.ADT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT8.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 197)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 315
        Me.Label5.Text = "8"
        Me.Label5.Visible = False
        '
        'AD8
        '
        Me.AD8.Location = New System.Drawing.Point(27, 194)
        Me.AD8.Maximum = 255
        Me.AD8.Name = "AD8"
        Me.AD8.Size = New System.Drawing.Size(181, 20)
        Me.AD8.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD8.TabIndex = 314
        Me.AD8.Visible = False
        '
        'ADT7
        '
        Me.ADT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT7.Location = New System.Drawing.Point(214, 168)
        Me.ADT7.Name = "ADT7"
        Me.ADT7.Size = New System.Drawing.Size(83, 20)
        Me.ADT7.TabIndex = 313
        Me.ADT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT7.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 171)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 312
        Me.Label6.Text = "7"
        Me.Label6.Visible = False
        '
        'AD7
        '
        Me.AD7.Location = New System.Drawing.Point(27, 168)
        Me.AD7.Maximum = 255
        Me.AD7.Name = "AD7"
        Me.AD7.Size = New System.Drawing.Size(181, 20)
        Me.AD7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD7.TabIndex = 311
        Me.AD7.Visible = False
        '
        'ADT6
        '
        Me.ADT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT6.Location = New System.Drawing.Point(214, 142)
        Me.ADT6.Name = "ADT6"
        Me.ADT6.Size = New System.Drawing.Size(83, 20)
        Me.ADT6.TabIndex = 310
        Me.ADT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT6.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 309
        Me.Label7.Text = "6"
        Me.Label7.Visible = False
        '
        'AD6
        '
        Me.AD6.Location = New System.Drawing.Point(27, 142)
        Me.AD6.Maximum = 255
        Me.AD6.Name = "AD6"
        Me.AD6.Size = New System.Drawing.Size(181, 20)
        Me.AD6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD6.TabIndex = 308
        Me.AD6.Visible = False
        '
        'ADT5
        '
        Me.ADT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT5.Location = New System.Drawing.Point(214, 116)
        Me.ADT5.Name = "ADT5"
        Me.ADT5.Size = New System.Drawing.Size(83, 20)
        Me.ADT5.TabIndex = 307
        Me.ADT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT5.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 306
        Me.Label8.Text = "5"
        Me.Label8.Visible = False
        '
        'AD5
        '
        Me.AD5.Location = New System.Drawing.Point(27, 116)
        Me.AD5.Maximum = 255
        Me.AD5.Name = "AD5"
        Me.AD5.Size = New System.Drawing.Size(181, 20)
        Me.AD5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD5.TabIndex = 305
        Me.AD5.Visible = False
        '
        'ADT4
        '
        Me.ADT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT4.Location = New System.Drawing.Point(214, 90)
        Me.ADT4.Name = "ADT4"
        Me.ADT4.Size = New System.Drawing.Size(83, 20)
        Me.ADT4.TabIndex = 304
        Me.ADT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT4.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 303
        Me.Label4.Text = "4"
        Me.Label4.Visible = False
        '
        'AD4
        '
        Me.AD4.Location = New System.Drawing.Point(27, 90)
        Me.AD4.Maximum = 255
        Me.AD4.Name = "AD4"
        Me.AD4.Size = New System.Drawing.Size(181, 20)
        Me.AD4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD4.TabIndex = 302
        Me.AD4.Visible = False
        '
        'ADT3
        '
        Me.ADT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT3.Location = New System.Drawing.Point(214, 64)
        Me.ADT3.Name = "ADT3"
        Me.ADT3.Size = New System.Drawing.Size(83, 20)
        Me.ADT3.TabIndex = 301
        Me.ADT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT3.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 300
        Me.Label3.Text = "3"
        Me.Label3.Visible = False
        '
        'AD3
        '
        Me.AD3.Location = New System.Drawing.Point(27, 64)
        Me.AD3.Maximum = 255
        Me.AD3.Name = "AD3"
        Me.AD3.Size = New System.Drawing.Size(181, 20)
        Me.AD3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD3.TabIndex = 299
        Me.AD3.Visible = False
        '
        'ADT2
        '
        Me.ADT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT2.Location = New System.Drawing.Point(214, 38)
        Me.ADT2.Name = "ADT2"
        Me.ADT2.Size = New System.Drawing.Size(83, 20)
        Me.ADT2.TabIndex = 298
        Me.ADT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT2.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 297
        Me.Label2.Text = "2"
        Me.Label2.Visible = False
        '
        'AD2
        '
        Me.AD2.Location = New System.Drawing.Point(27, 38)
        Me.AD2.Maximum = 255
        Me.AD2.Name = "AD2"
        Me.AD2.Size = New System.Drawing.Size(181, 20)
        Me.AD2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD2.TabIndex = 296
        Me.AD2.Visible = False
        '
        'ADT1
        '
        Me.ADT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT1.Location = New System.Drawing.Point(214, 12)
        Me.ADT1.Name = "ADT1"
        Me.ADT1.Size = New System.Drawing.Size(83, 20)
        Me.ADT1.TabIndex = 295
        Me.ADT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 294
        Me.Label1.Text = "1"
        Me.Label1.Visible = False
        '
        'AD1
        '
        Me.AD1.Location = New System.Drawing.Point(27, 12)
        Me.AD1.Maximum = 255
        Me.AD1.Name = "AD1"
        Me.AD1.Size = New System.Drawing.Size(181, 20)
        Me.AD1.Step = 1
        Me.AD1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD1.TabIndex = 293
        Me.AD1.Visible = False
        '
        'ADT16
        '
        Me.ADT16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT16.Location = New System.Drawing.Point(214, 402)
        Me.ADT16.Name = "ADT16"
        Me.ADT16.Size = New System.Drawing.Size(83, 20)
        Me.ADT16.TabIndex = 340
        Me.ADT16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT16.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 405)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 13)
        Me.Label9.TabIndex = 339
        Me.Label9.Text = "16"
        Me.Label9.Visible = False
        '
        'AD16
        '
        Me.AD16.Location = New System.Drawing.Point(27, 402)
        Me.AD16.Maximum = 255
        Me.AD16.Name = "AD16"
        Me.AD16.Size = New System.Drawing.Size(181, 20)
        Me.AD16.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD16.TabIndex = 338
        Me.AD16.Visible = False
        '
        'ADT15
        '
        Me.ADT15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT15.Location = New System.Drawing.Point(214, 376)
        Me.ADT15.Name = "ADT15"
        Me.ADT15.Size = New System.Drawing.Size(83, 20)
        Me.ADT15.TabIndex = 337
        Me.ADT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT15.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 379)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 13)
        Me.Label10.TabIndex = 336
        Me.Label10.Text = "15"
        Me.Label10.Visible = False
        '
        'AD15
        '
        Me.AD15.Location = New System.Drawing.Point(27, 376)
        Me.AD15.Maximum = 255
        Me.AD15.Name = "AD15"
        Me.AD15.Size = New System.Drawing.Size(181, 20)
        Me.AD15.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD15.TabIndex = 335
        Me.AD15.Visible = False
        '
        'ADT14
        '
        Me.ADT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT14.Location = New System.Drawing.Point(214, 350)
        Me.ADT14.Name = "ADT14"
        Me.ADT14.Size = New System.Drawing.Size(83, 20)
        Me.ADT14.TabIndex = 334
        Me.ADT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT14.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 353)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 13)
        Me.Label11.TabIndex = 333
        Me.Label11.Text = "14"
        Me.Label11.Visible = False
        '
        'AD14
        '
        Me.AD14.Location = New System.Drawing.Point(27, 350)
        Me.AD14.Maximum = 255
        Me.AD14.Name = "AD14"
        Me.AD14.Size = New System.Drawing.Size(181, 20)
        Me.AD14.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD14.TabIndex = 332
        Me.AD14.Visible = False
        '
        'ADT13
        '
        Me.ADT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT13.Location = New System.Drawing.Point(214, 324)
        Me.ADT13.Name = "ADT13"
        Me.ADT13.Size = New System.Drawing.Size(83, 20)
        Me.ADT13.TabIndex = 331
        Me.ADT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT13.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 327)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 13)
        Me.Label12.TabIndex = 330
        Me.Label12.Text = "13"
        Me.Label12.Visible = False
        '
        'AD13
        '
        Me.AD13.Location = New System.Drawing.Point(27, 324)
        Me.AD13.Maximum = 255
        Me.AD13.Name = "AD13"
        Me.AD13.Size = New System.Drawing.Size(181, 20)
        Me.AD13.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD13.TabIndex = 329
        Me.AD13.Visible = False
        '
        'ADT12
        '
        Me.ADT12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT12.Location = New System.Drawing.Point(214, 298)
        Me.ADT12.Name = "ADT12"
        Me.ADT12.Size = New System.Drawing.Size(83, 20)
        Me.ADT12.TabIndex = 328
        Me.ADT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT12.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 301)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(19, 13)
        Me.Label13.TabIndex = 327
        Me.Label13.Text = "12"
        Me.Label13.Visible = False
        '
        'AD12
        '
        Me.AD12.Location = New System.Drawing.Point(27, 298)
        Me.AD12.Maximum = 255
        Me.AD12.Name = "AD12"
        Me.AD12.Size = New System.Drawing.Size(181, 20)
        Me.AD12.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD12.TabIndex = 326
        Me.AD12.Visible = False
        '
        'ADT11
        '
        Me.ADT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT11.Location = New System.Drawing.Point(214, 272)
        Me.ADT11.Name = "ADT11"
        Me.ADT11.Size = New System.Drawing.Size(83, 20)
        Me.ADT11.TabIndex = 325
        Me.ADT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT11.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 275)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 13)
        Me.Label14.TabIndex = 324
        Me.Label14.Text = "11"
        Me.Label14.Visible = False
        '
        'AD11
        '
        Me.AD11.Location = New System.Drawing.Point(27, 272)
        Me.AD11.Maximum = 255
        Me.AD11.Name = "AD11"
        Me.AD11.Size = New System.Drawing.Size(181, 20)
        Me.AD11.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD11.TabIndex = 323
        Me.AD11.Visible = False
        '
        'ADT10
        '
        Me.ADT10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT10.Location = New System.Drawing.Point(214, 246)
        Me.ADT10.Name = "ADT10"
        Me.ADT10.Size = New System.Drawing.Size(83, 20)
        Me.ADT10.TabIndex = 322
        Me.ADT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT10.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 249)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 13)
        Me.Label15.TabIndex = 321
        Me.Label15.Text = "10"
        Me.Label15.Visible = False
        '
        'AD10
        '
        Me.AD10.Location = New System.Drawing.Point(27, 246)
        Me.AD10.Maximum = 255
        Me.AD10.Name = "AD10"
        Me.AD10.Size = New System.Drawing.Size(181, 20)
        Me.AD10.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD10.TabIndex = 320
        Me.AD10.Visible = False
        '
        'ADT9
        '
        Me.ADT9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT9.Location = New System.Drawing.Point(214, 220)
        Me.ADT9.Name = "ADT9"
        Me.ADT9.Size = New System.Drawing.Size(83, 20)
        Me.ADT9.TabIndex = 319
        Me.ADT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT9.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 223)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 13)
        Me.Label16.TabIndex = 318
        Me.Label16.Text = "9"
        Me.Label16.Visible = False
        '
        'AD9
        '
        Me.AD9.Location = New System.Drawing.Point(27, 220)
        Me.AD9.Maximum = 255
        Me.AD9.Name = "AD9"
        Me.AD9.Size = New System.Drawing.Size(181, 20)
        Me.AD9.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD9.TabIndex = 317
        Me.AD9.Visible = False
        '
        'ADT32
        '
        Me.ADT32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT32.Location = New System.Drawing.Point(580, 402)
        Me.ADT32.Name = "ADT32"
        Me.ADT32.Size = New System.Drawing.Size(83, 20)
        Me.ADT32.TabIndex = 388
        Me.ADT32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT32.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(374, 405)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 13)
        Me.Label17.TabIndex = 387
        Me.Label17.Text = "16"
        Me.Label17.Visible = False
        '
        'AD32
        '
        Me.AD32.Location = New System.Drawing.Point(393, 402)
        Me.AD32.Maximum = 255
        Me.AD32.Name = "AD32"
        Me.AD32.Size = New System.Drawing.Size(181, 20)
        Me.AD32.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD32.TabIndex = 386
        Me.AD32.Visible = False
        '
        'ADT31
        '
        Me.ADT31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT31.Location = New System.Drawing.Point(580, 376)
        Me.ADT31.Name = "ADT31"
        Me.ADT31.Size = New System.Drawing.Size(83, 20)
        Me.ADT31.TabIndex = 385
        Me.ADT31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT31.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(374, 379)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(19, 13)
        Me.Label18.TabIndex = 384
        Me.Label18.Text = "15"
        Me.Label18.Visible = False
        '
        'AD31
        '
        Me.AD31.Location = New System.Drawing.Point(393, 376)
        Me.AD31.Maximum = 255
        Me.AD31.Name = "AD31"
        Me.AD31.Size = New System.Drawing.Size(181, 20)
        Me.AD31.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD31.TabIndex = 383
        Me.AD31.Visible = False
        '
        'ADT30
        '
        Me.ADT30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT30.Location = New System.Drawing.Point(580, 350)
        Me.ADT30.Name = "ADT30"
        Me.ADT30.Size = New System.Drawing.Size(83, 20)
        Me.ADT30.TabIndex = 382
        Me.ADT30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT30.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(374, 353)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 13)
        Me.Label19.TabIndex = 381
        Me.Label19.Text = "14"
        Me.Label19.Visible = False
        '
        'AD30
        '
        Me.AD30.Location = New System.Drawing.Point(393, 350)
        Me.AD30.Maximum = 255
        Me.AD30.Name = "AD30"
        Me.AD30.Size = New System.Drawing.Size(181, 20)
        Me.AD30.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD30.TabIndex = 380
        Me.AD30.Visible = False
        '
        'ADT29
        '
        Me.ADT29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT29.Location = New System.Drawing.Point(580, 324)
        Me.ADT29.Name = "ADT29"
        Me.ADT29.Size = New System.Drawing.Size(83, 20)
        Me.ADT29.TabIndex = 379
        Me.ADT29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT29.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(374, 327)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 13)
        Me.Label20.TabIndex = 378
        Me.Label20.Text = "13"
        Me.Label20.Visible = False
        '
        'AD29
        '
        Me.AD29.Location = New System.Drawing.Point(393, 324)
        Me.AD29.Maximum = 255
        Me.AD29.Name = "AD29"
        Me.AD29.Size = New System.Drawing.Size(181, 20)
        Me.AD29.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD29.TabIndex = 377
        Me.AD29.Visible = False
        '
        'ADT28
        '
        Me.ADT28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT28.Location = New System.Drawing.Point(580, 298)
        Me.ADT28.Name = "ADT28"
        Me.ADT28.Size = New System.Drawing.Size(83, 20)
        Me.ADT28.TabIndex = 376
        Me.ADT28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT28.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(374, 301)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(19, 13)
        Me.Label21.TabIndex = 375
        Me.Label21.Text = "12"
        Me.Label21.Visible = False
        '
        'AD28
        '
        Me.AD28.Location = New System.Drawing.Point(393, 298)
        Me.AD28.Maximum = 255
        Me.AD28.Name = "AD28"
        Me.AD28.Size = New System.Drawing.Size(181, 20)
        Me.AD28.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD28.TabIndex = 374
        Me.AD28.Visible = False
        '
        'ADT27
        '
        Me.ADT27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT27.Location = New System.Drawing.Point(580, 272)
        Me.ADT27.Name = "ADT27"
        Me.ADT27.Size = New System.Drawing.Size(83, 20)
        Me.ADT27.TabIndex = 373
        Me.ADT27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT27.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(374, 275)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(19, 13)
        Me.Label22.TabIndex = 372
        Me.Label22.Text = "11"
        Me.Label22.Visible = False
        '
        'AD27
        '
        Me.AD27.Location = New System.Drawing.Point(393, 272)
        Me.AD27.Maximum = 255
        Me.AD27.Name = "AD27"
        Me.AD27.Size = New System.Drawing.Size(181, 20)
        Me.AD27.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD27.TabIndex = 371
        Me.AD27.Visible = False
        '
        'ADT26
        '
        Me.ADT26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT26.Location = New System.Drawing.Point(580, 246)
        Me.ADT26.Name = "ADT26"
        Me.ADT26.Size = New System.Drawing.Size(83, 20)
        Me.ADT26.TabIndex = 370
        Me.ADT26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT26.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(374, 249)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 13)
        Me.Label23.TabIndex = 369
        Me.Label23.Text = "10"
        Me.Label23.Visible = False
        '
        'AD26
        '
        Me.AD26.Location = New System.Drawing.Point(393, 246)
        Me.AD26.Maximum = 255
        Me.AD26.Name = "AD26"
        Me.AD26.Size = New System.Drawing.Size(181, 20)
        Me.AD26.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD26.TabIndex = 368
        Me.AD26.Visible = False
        '
        'ADT25
        '
        Me.ADT25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT25.Location = New System.Drawing.Point(580, 220)
        Me.ADT25.Name = "ADT25"
        Me.ADT25.Size = New System.Drawing.Size(83, 20)
        Me.ADT25.TabIndex = 367
        Me.ADT25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT25.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(374, 223)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 366
        Me.Label24.Text = "9"
        Me.Label24.Visible = False
        '
        'AD25
        '
        Me.AD25.Location = New System.Drawing.Point(393, 220)
        Me.AD25.Maximum = 255
        Me.AD25.Name = "AD25"
        Me.AD25.Size = New System.Drawing.Size(181, 20)
        Me.AD25.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD25.TabIndex = 365
        Me.AD25.Visible = False
        '
        'ADT24
        '
        Me.ADT24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT24.Location = New System.Drawing.Point(580, 194)
        Me.ADT24.Name = "ADT24"
        Me.ADT24.Size = New System.Drawing.Size(83, 20)
        Me.ADT24.TabIndex = 364
        Me.ADT24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT24.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(374, 197)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 363
        Me.Label25.Text = "8"
        Me.Label25.Visible = False
        '
        'AD24
        '
        Me.AD24.Location = New System.Drawing.Point(393, 194)
        Me.AD24.Maximum = 255
        Me.AD24.Name = "AD24"
        Me.AD24.Size = New System.Drawing.Size(181, 20)
        Me.AD24.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD24.TabIndex = 362
        Me.AD24.Visible = False
        '
        'ADT23
        '
        Me.ADT23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT23.Location = New System.Drawing.Point(580, 168)
        Me.ADT23.Name = "ADT23"
        Me.ADT23.Size = New System.Drawing.Size(83, 20)
        Me.ADT23.TabIndex = 361
        Me.ADT23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT23.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(374, 171)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 13)
        Me.Label26.TabIndex = 360
        Me.Label26.Text = "7"
        Me.Label26.Visible = False
        '
        'AD23
        '
        Me.AD23.Location = New System.Drawing.Point(393, 168)
        Me.AD23.Maximum = 255
        Me.AD23.Name = "AD23"
        Me.AD23.Size = New System.Drawing.Size(181, 20)
        Me.AD23.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD23.TabIndex = 359
        Me.AD23.Visible = False
        '
        'ADT22
        '
        Me.ADT22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT22.Location = New System.Drawing.Point(580, 142)
        Me.ADT22.Name = "ADT22"
        Me.ADT22.Size = New System.Drawing.Size(83, 20)
        Me.ADT22.TabIndex = 358
        Me.ADT22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT22.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(374, 145)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 13)
        Me.Label27.TabIndex = 357
        Me.Label27.Text = "6"
        Me.Label27.Visible = False
        '
        'AD22
        '
        Me.AD22.Location = New System.Drawing.Point(393, 142)
        Me.AD22.Maximum = 255
        Me.AD22.Name = "AD22"
        Me.AD22.Size = New System.Drawing.Size(181, 20)
        Me.AD22.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD22.TabIndex = 356
        Me.AD22.Visible = False
        '
        'ADT21
        '
        Me.ADT21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT21.Location = New System.Drawing.Point(580, 116)
        Me.ADT21.Name = "ADT21"
        Me.ADT21.Size = New System.Drawing.Size(83, 20)
        Me.ADT21.TabIndex = 355
        Me.ADT21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT21.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(374, 119)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 13)
        Me.Label28.TabIndex = 354
        Me.Label28.Text = "5"
        Me.Label28.Visible = False
        '
        'AD21
        '
        Me.AD21.Location = New System.Drawing.Point(393, 116)
        Me.AD21.Maximum = 255
        Me.AD21.Name = "AD21"
        Me.AD21.Size = New System.Drawing.Size(181, 20)
        Me.AD21.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD21.TabIndex = 353
        Me.AD21.Visible = False
        '
        'ADT20
        '
        Me.ADT20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT20.Location = New System.Drawing.Point(580, 90)
        Me.ADT20.Name = "ADT20"
        Me.ADT20.Size = New System.Drawing.Size(83, 20)
        Me.ADT20.TabIndex = 352
        Me.ADT20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT20.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(374, 93)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 13)
        Me.Label29.TabIndex = 351
        Me.Label29.Text = "4"
        Me.Label29.Visible = False
        '
        'AD20
        '
        Me.AD20.Location = New System.Drawing.Point(393, 90)
        Me.AD20.Maximum = 255
        Me.AD20.Name = "AD20"
        Me.AD20.Size = New System.Drawing.Size(181, 20)
        Me.AD20.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD20.TabIndex = 350
        Me.AD20.Visible = False
        '
        'ADT19
        '
        Me.ADT19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT19.Location = New System.Drawing.Point(580, 64)
        Me.ADT19.Name = "ADT19"
        Me.ADT19.Size = New System.Drawing.Size(83, 20)
        Me.ADT19.TabIndex = 349
        Me.ADT19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT19.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(374, 67)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(13, 13)
        Me.Label30.TabIndex = 348
        Me.Label30.Text = "3"
        Me.Label30.Visible = False
        '
        'AD19
        '
        Me.AD19.Location = New System.Drawing.Point(393, 64)
        Me.AD19.Maximum = 255
        Me.AD19.Name = "AD19"
        Me.AD19.Size = New System.Drawing.Size(181, 20)
        Me.AD19.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD19.TabIndex = 347
        Me.AD19.Visible = False
        '
        'ADT18
        '
        Me.ADT18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT18.Location = New System.Drawing.Point(580, 38)
        Me.ADT18.Name = "ADT18"
        Me.ADT18.Size = New System.Drawing.Size(83, 20)
        Me.ADT18.TabIndex = 346
        Me.ADT18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT18.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(374, 41)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 13)
        Me.Label31.TabIndex = 345
        Me.Label31.Text = "2"
        Me.Label31.Visible = False
        '
        'AD18
        '
        Me.AD18.Location = New System.Drawing.Point(393, 38)
        Me.AD18.Maximum = 255
        Me.AD18.Name = "AD18"
        Me.AD18.Size = New System.Drawing.Size(181, 20)
        Me.AD18.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD18.TabIndex = 344
        Me.AD18.Visible = False
        '
        'ADT17
        '
        Me.ADT17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT17.Location = New System.Drawing.Point(580, 12)
        Me.ADT17.Name = "ADT17"
        Me.ADT17.Size = New System.Drawing.Size(83, 20)
        Me.ADT17.TabIndex = 343
        Me.ADT17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT17.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(374, 15)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 13)
        Me.Label32.TabIndex = 342
        Me.Label32.Text = "1"
        Me.Label32.Visible = False
        '
        'AD17
        '
        Me.AD17.Location = New System.Drawing.Point(393, 12)
        Me.AD17.Maximum = 255
        Me.AD17.Name = "AD17"
        Me.AD17.Size = New System.Drawing.Size(181, 20)
        Me.AD17.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD17.TabIndex = 341
        Me.AD17.Visible = False
        '
        'ADT48
        '
        Me.ADT48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT48.Location = New System.Drawing.Point(946, 402)
        Me.ADT48.Name = "ADT48"
        Me.ADT48.Size = New System.Drawing.Size(83, 20)
        Me.ADT48.TabIndex = 436
        Me.ADT48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT48.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(740, 405)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 13)
        Me.Label33.TabIndex = 435
        Me.Label33.Text = "16"
        Me.Label33.Visible = False
        '
        'AD48
        '
        Me.AD48.Location = New System.Drawing.Point(759, 402)
        Me.AD48.Maximum = 255
        Me.AD48.Name = "AD48"
        Me.AD48.Size = New System.Drawing.Size(181, 20)
        Me.AD48.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD48.TabIndex = 434
        Me.AD48.Visible = False
        '
        'ADT47
        '
        Me.ADT47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT47.Location = New System.Drawing.Point(946, 376)
        Me.ADT47.Name = "ADT47"
        Me.ADT47.Size = New System.Drawing.Size(83, 20)
        Me.ADT47.TabIndex = 433
        Me.ADT47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT47.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(740, 379)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(19, 13)
        Me.Label34.TabIndex = 432
        Me.Label34.Text = "15"
        Me.Label34.Visible = False
        '
        'AD47
        '
        Me.AD47.Location = New System.Drawing.Point(759, 376)
        Me.AD47.Maximum = 255
        Me.AD47.Name = "AD47"
        Me.AD47.Size = New System.Drawing.Size(181, 20)
        Me.AD47.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD47.TabIndex = 431
        Me.AD47.Visible = False
        '
        'ADT46
        '
        Me.ADT46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT46.Location = New System.Drawing.Point(946, 350)
        Me.ADT46.Name = "ADT46"
        Me.ADT46.Size = New System.Drawing.Size(83, 20)
        Me.ADT46.TabIndex = 430
        Me.ADT46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT46.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(740, 353)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 13)
        Me.Label35.TabIndex = 429
        Me.Label35.Text = "14"
        Me.Label35.Visible = False
        '
        'AD46
        '
        Me.AD46.Location = New System.Drawing.Point(759, 350)
        Me.AD46.Maximum = 255
        Me.AD46.Name = "AD46"
        Me.AD46.Size = New System.Drawing.Size(181, 20)
        Me.AD46.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD46.TabIndex = 428
        Me.AD46.Visible = False
        '
        'ADT45
        '
        Me.ADT45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT45.Location = New System.Drawing.Point(946, 324)
        Me.ADT45.Name = "ADT45"
        Me.ADT45.Size = New System.Drawing.Size(83, 20)
        Me.ADT45.TabIndex = 427
        Me.ADT45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT45.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(740, 327)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(19, 13)
        Me.Label36.TabIndex = 426
        Me.Label36.Text = "13"
        Me.Label36.Visible = False
        '
        'AD45
        '
        Me.AD45.Location = New System.Drawing.Point(759, 324)
        Me.AD45.Maximum = 255
        Me.AD45.Name = "AD45"
        Me.AD45.Size = New System.Drawing.Size(181, 20)
        Me.AD45.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD45.TabIndex = 425
        Me.AD45.Visible = False
        '
        'ADT44
        '
        Me.ADT44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT44.Location = New System.Drawing.Point(946, 298)
        Me.ADT44.Name = "ADT44"
        Me.ADT44.Size = New System.Drawing.Size(83, 20)
        Me.ADT44.TabIndex = 424
        Me.ADT44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT44.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(740, 301)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 13)
        Me.Label37.TabIndex = 423
        Me.Label37.Text = "12"
        Me.Label37.Visible = False
        '
        'AD44
        '
        Me.AD44.Location = New System.Drawing.Point(759, 298)
        Me.AD44.Maximum = 255
        Me.AD44.Name = "AD44"
        Me.AD44.Size = New System.Drawing.Size(181, 20)
        Me.AD44.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD44.TabIndex = 422
        Me.AD44.Visible = False
        '
        'ADT43
        '
        Me.ADT43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT43.Location = New System.Drawing.Point(946, 272)
        Me.ADT43.Name = "ADT43"
        Me.ADT43.Size = New System.Drawing.Size(83, 20)
        Me.ADT43.TabIndex = 421
        Me.ADT43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT43.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(740, 275)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(19, 13)
        Me.Label38.TabIndex = 420
        Me.Label38.Text = "11"
        Me.Label38.Visible = False
        '
        'AD43
        '
        Me.AD43.Location = New System.Drawing.Point(759, 272)
        Me.AD43.Maximum = 255
        Me.AD43.Name = "AD43"
        Me.AD43.Size = New System.Drawing.Size(181, 20)
        Me.AD43.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD43.TabIndex = 419
        Me.AD43.Visible = False
        '
        'ADT42
        '
        Me.ADT42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT42.Location = New System.Drawing.Point(946, 246)
        Me.ADT42.Name = "ADT42"
        Me.ADT42.Size = New System.Drawing.Size(83, 20)
        Me.ADT42.TabIndex = 418
        Me.ADT42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT42.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(740, 249)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(19, 13)
        Me.Label39.TabIndex = 417
        Me.Label39.Text = "10"
        Me.Label39.Visible = False
        '
        'AD42
        '
        Me.AD42.Location = New System.Drawing.Point(759, 246)
        Me.AD42.Maximum = 255
        Me.AD42.Name = "AD42"
        Me.AD42.Size = New System.Drawing.Size(181, 20)
        Me.AD42.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD42.TabIndex = 416
        Me.AD42.Visible = False
        '
        'ADT41
        '
        Me.ADT41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT41.Location = New System.Drawing.Point(946, 220)
        Me.ADT41.Name = "ADT41"
        Me.ADT41.Size = New System.Drawing.Size(83, 20)
        Me.ADT41.TabIndex = 415
        Me.ADT41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT41.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(740, 223)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(13, 13)
        Me.Label40.TabIndex = 414
        Me.Label40.Text = "9"
        Me.Label40.Visible = False
        '
        'AD41
        '
        Me.AD41.Location = New System.Drawing.Point(759, 220)
        Me.AD41.Maximum = 255
        Me.AD41.Name = "AD41"
        Me.AD41.Size = New System.Drawing.Size(181, 20)
        Me.AD41.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD41.TabIndex = 413
        Me.AD41.Visible = False
        '
        'ADT40
        '
        Me.ADT40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT40.Location = New System.Drawing.Point(946, 194)
        Me.ADT40.Name = "ADT40"
        Me.ADT40.Size = New System.Drawing.Size(83, 20)
        Me.ADT40.TabIndex = 412
        Me.ADT40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT40.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(740, 197)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(13, 13)
        Me.Label41.TabIndex = 411
        Me.Label41.Text = "8"
        Me.Label41.Visible = False
        '
        'AD40
        '
        Me.AD40.Location = New System.Drawing.Point(759, 194)
        Me.AD40.Maximum = 255
        Me.AD40.Name = "AD40"
        Me.AD40.Size = New System.Drawing.Size(181, 20)
        Me.AD40.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD40.TabIndex = 410
        Me.AD40.Visible = False
        '
        'ADT39
        '
        Me.ADT39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT39.Location = New System.Drawing.Point(946, 168)
        Me.ADT39.Name = "ADT39"
        Me.ADT39.Size = New System.Drawing.Size(83, 20)
        Me.ADT39.TabIndex = 409
        Me.ADT39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT39.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(740, 171)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(13, 13)
        Me.Label42.TabIndex = 408
        Me.Label42.Text = "7"
        Me.Label42.Visible = False
        '
        'AD39
        '
        Me.AD39.Location = New System.Drawing.Point(759, 168)
        Me.AD39.Maximum = 255
        Me.AD39.Name = "AD39"
        Me.AD39.Size = New System.Drawing.Size(181, 20)
        Me.AD39.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD39.TabIndex = 407
        Me.AD39.Visible = False
        '
        'ADT38
        '
        Me.ADT38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT38.Location = New System.Drawing.Point(946, 142)
        Me.ADT38.Name = "ADT38"
        Me.ADT38.Size = New System.Drawing.Size(83, 20)
        Me.ADT38.TabIndex = 406
        Me.ADT38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT38.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(740, 145)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(13, 13)
        Me.Label43.TabIndex = 405
        Me.Label43.Text = "6"
        Me.Label43.Visible = False
        '
        'AD38
        '
        Me.AD38.Location = New System.Drawing.Point(759, 142)
        Me.AD38.Maximum = 255
        Me.AD38.Name = "AD38"
        Me.AD38.Size = New System.Drawing.Size(181, 20)
        Me.AD38.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD38.TabIndex = 404
        Me.AD38.Visible = False
        '
        'ADT37
        '
        Me.ADT37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT37.Location = New System.Drawing.Point(946, 116)
        Me.ADT37.Name = "ADT37"
        Me.ADT37.Size = New System.Drawing.Size(83, 20)
        Me.ADT37.TabIndex = 403
        Me.ADT37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT37.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(740, 119)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(13, 13)
        Me.Label44.TabIndex = 402
        Me.Label44.Text = "5"
        Me.Label44.Visible = False
        '
        'AD37
        '
        Me.AD37.Location = New System.Drawing.Point(759, 116)
        Me.AD37.Maximum = 255
        Me.AD37.Name = "AD37"
        Me.AD37.Size = New System.Drawing.Size(181, 20)
        Me.AD37.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD37.TabIndex = 401
        Me.AD37.Visible = False
        '
        'ADT36
        '
        Me.ADT36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT36.Location = New System.Drawing.Point(946, 90)
        Me.ADT36.Name = "ADT36"
        Me.ADT36.Size = New System.Drawing.Size(83, 20)
        Me.ADT36.TabIndex = 400
        Me.ADT36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT36.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(740, 93)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(13, 13)
        Me.Label45.TabIndex = 399
        Me.Label45.Text = "4"
        Me.Label45.Visible = False
        '
        'AD36
        '
        Me.AD36.Location = New System.Drawing.Point(759, 90)
        Me.AD36.Maximum = 255
        Me.AD36.Name = "AD36"
        Me.AD36.Size = New System.Drawing.Size(181, 20)
        Me.AD36.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD36.TabIndex = 398
        Me.AD36.Visible = False
        '
        'ADT35
        '
        Me.ADT35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT35.Location = New System.Drawing.Point(946, 64)
        Me.ADT35.Name = "ADT35"
        Me.ADT35.Size = New System.Drawing.Size(83, 20)
        Me.ADT35.TabIndex = 397
        Me.ADT35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT35.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(740, 67)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(13, 13)
        Me.Label46.TabIndex = 396
        Me.Label46.Text = "3"
        Me.Label46.Visible = False
        '
        'AD35
        '
        Me.AD35.Location = New System.Drawing.Point(759, 64)
        Me.AD35.Maximum = 255
        Me.AD35.Name = "AD35"
        Me.AD35.Size = New System.Drawing.Size(181, 20)
        Me.AD35.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD35.TabIndex = 395
        Me.AD35.Visible = False
        '
        'ADT34
        '
        Me.ADT34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT34.Location = New System.Drawing.Point(946, 38)
        Me.ADT34.Name = "ADT34"
        Me.ADT34.Size = New System.Drawing.Size(83, 20)
        Me.ADT34.TabIndex = 394
        Me.ADT34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT34.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(740, 41)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(13, 13)
        Me.Label47.TabIndex = 393
        Me.Label47.Text = "2"
        Me.Label47.Visible = False
        '
        'AD34
        '
        Me.AD34.Location = New System.Drawing.Point(759, 38)
        Me.AD34.Maximum = 255
        Me.AD34.Name = "AD34"
        Me.AD34.Size = New System.Drawing.Size(181, 20)
        Me.AD34.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD34.TabIndex = 392
        Me.AD34.Visible = False
        '
        'ADT33
        '
        Me.ADT33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT33.Location = New System.Drawing.Point(946, 12)
        Me.ADT33.Name = "ADT33"
        Me.ADT33.Size = New System.Drawing.Size(83, 20)
        Me.ADT33.TabIndex = 391
        Me.ADT33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ADT33.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(740, 15)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 13)
        Me.Label48.TabIndex = 390
        Me.Label48.Text = "1"
        Me.Label48.Visible = False
        '
        'AD33
        '
        Me.AD33.Location = New System.Drawing.Point(759, 12)
        Me.AD33.Maximum = 255
        Me.AD33.Name = "AD33"
        Me.AD33.Size = New System.Drawing.Size(181, 20)
        Me.AD33.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD33.TabIndex = 389
        Me.AD33.Visible = False
        '
        'MD0
        '
        Me.MD0.AutoSize = True
        Me.MD0.Checked = True
        Me.MD0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MD0.Location = New System.Drawing.Point(27, 468)
        Me.MD0.Name = "MD0"
        Me.MD0.Size = New System.Drawing.Size(164, 17)
        Me.MD0.TabIndex = 437
        Me.MD0.Text = "Test Device 0 Channels 1-16"
        Me.MD0.UseVisualStyleBackColor = True
        '
        'MD1
        '
        Me.MD1.AutoSize = True
        Me.MD1.Location = New System.Drawing.Point(27, 494)
        Me.MD1.Name = "MD1"
        Me.MD1.Size = New System.Drawing.Size(170, 17)
        Me.MD1.TabIndex = 438
        Me.MD1.Text = "Test Device 1 Channels 17-32"
        Me.MD1.UseVisualStyleBackColor = True
        '
        'MD2
        '
        Me.MD2.AutoSize = True
        Me.MD2.Location = New System.Drawing.Point(27, 520)
        Me.MD2.Name = "MD2"
        Me.MD2.Size = New System.Drawing.Size(170, 17)
        Me.MD2.TabIndex = 439
        Me.MD2.Text = "Test Device 2 Channels 33-48"
        Me.MD2.UseVisualStyleBackColor = True
        '
        'chkLoop
        '
        Me.chkLoop.AutoSize = True
        Me.chkLoop.Location = New System.Drawing.Point(13, 812)
        Me.chkLoop.Name = "chkLoop"
        Me.chkLoop.Size = New System.Drawing.Size(207, 17)
        Me.chkLoop.TabIndex = 442
        Me.chkLoop.Text = "Continuously Monitor Until Unchecked"
        Me.chkLoop.UseVisualStyleBackColor = True
        '
        'BIT8A
        '
        Me.BIT8A.Location = New System.Drawing.Point(12, 742)
        Me.BIT8A.Name = "BIT8A"
        Me.BIT8A.Size = New System.Drawing.Size(285, 23)
        Me.BIT8A.TabIndex = 446
        Me.BIT8A.Text = "Read 8-Bit 1-Channel at a Time"
        Me.BIT8A.UseVisualStyleBackColor = True
        '
        'BIT12A
        '
        Me.BIT12A.Location = New System.Drawing.Point(12, 771)
        Me.BIT12A.Name = "BIT12A"
        Me.BIT12A.Size = New System.Drawing.Size(285, 23)
        Me.BIT12A.TabIndex = 447
        Me.BIT12A.Text = "Read 12-Bit 1-Channel at a Time"
        Me.BIT12A.UseVisualStyleBackColor = True
        '
        'BIT8B
        '
        Me.BIT8B.Location = New System.Drawing.Point(378, 742)
        Me.BIT8B.Name = "BIT8B"
        Me.BIT8B.Size = New System.Drawing.Size(285, 23)
        Me.BIT8B.TabIndex = 449
        Me.BIT8B.Text = "Read 8-Bit 16-Channels at a Time RAW"
        Me.BIT8B.UseVisualStyleBackColor = True
        '
        'BIT12B
        '
        Me.BIT12B.Location = New System.Drawing.Point(378, 771)
        Me.BIT12B.Name = "BIT12B"
        Me.BIT12B.Size = New System.Drawing.Size(285, 23)
        Me.BIT12B.TabIndex = 450
        Me.BIT12B.Text = "Read 12-Bit 16-Channels at a Time RAW"
        Me.BIT12B.UseVisualStyleBackColor = True
        '
        'BIT12C
        '
        Me.BIT12C.Location = New System.Drawing.Point(744, 771)
        Me.BIT12C.Name = "BIT12C"
        Me.BIT12C.Size = New System.Drawing.Size(285, 23)
        Me.BIT12C.TabIndex = 452
        Me.BIT12C.Text = "Read 12-Bit 16-Channels at a Time FRAMED"
        Me.BIT12C.UseVisualStyleBackColor = True
        '
        'BIT8C
        '
        Me.BIT8C.Location = New System.Drawing.Point(744, 742)
        Me.BIT8C.Name = "BIT8C"
        Me.BIT8C.Size = New System.Drawing.Size(285, 23)
        Me.BIT8C.TabIndex = 451
        Me.BIT8C.Text = "Read 8-Bit 16-Channels at a Time FRAMED"
        Me.BIT8C.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(377, 797)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(286, 34)
        Me.Label49.TabIndex = 453
        Me.Label49.Text = "RAW: Raw Data is Sent from Controller to Application, No Error Checking"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(744, 797)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(285, 34)
        Me.Label50.TabIndex = 454
        Me.Label50.Text = "FRAMED: Device Sends Header and Checksum Information to Application, Extremely Re" &
    "liable"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PF1
        '
        Me.PF1.BackColor = System.Drawing.Color.White
        Me.PF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF1.ForeColor = System.Drawing.Color.Red
        Me.PF1.Location = New System.Drawing.Point(303, 9)
        Me.PF1.Name = "PF1"
        Me.PF1.Size = New System.Drawing.Size(61, 23)
        Me.PF1.TabIndex = 93
        Me.PF1.Text = "FAIL"
        Me.PF1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF1.Visible = False
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Green
        Me.Label51.Location = New System.Drawing.Point(846, 435)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(250, 111)
        Me.Label51.TabIndex = 93
        Me.Label51.Text = resources.GetString("Label51.Text")
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PF2
        '
        Me.PF2.BackColor = System.Drawing.Color.White
        Me.PF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF2.ForeColor = System.Drawing.Color.Red
        Me.PF2.Location = New System.Drawing.Point(303, 35)
        Me.PF2.Name = "PF2"
        Me.PF2.Size = New System.Drawing.Size(61, 23)
        Me.PF2.TabIndex = 455
        Me.PF2.Text = "FAIL"
        Me.PF2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF2.Visible = False
        '
        'PF3
        '
        Me.PF3.BackColor = System.Drawing.Color.White
        Me.PF3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF3.ForeColor = System.Drawing.Color.Red
        Me.PF3.Location = New System.Drawing.Point(303, 62)
        Me.PF3.Name = "PF3"
        Me.PF3.Size = New System.Drawing.Size(61, 23)
        Me.PF3.TabIndex = 456
        Me.PF3.Text = "FAIL"
        Me.PF3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF3.Visible = False
        '
        'PF4
        '
        Me.PF4.BackColor = System.Drawing.Color.White
        Me.PF4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF4.ForeColor = System.Drawing.Color.Red
        Me.PF4.Location = New System.Drawing.Point(303, 87)
        Me.PF4.Name = "PF4"
        Me.PF4.Size = New System.Drawing.Size(61, 23)
        Me.PF4.TabIndex = 457
        Me.PF4.Text = "FAIL"
        Me.PF4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF4.Visible = False
        '
        'PF5
        '
        Me.PF5.BackColor = System.Drawing.Color.White
        Me.PF5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF5.ForeColor = System.Drawing.Color.Red
        Me.PF5.Location = New System.Drawing.Point(303, 113)
        Me.PF5.Name = "PF5"
        Me.PF5.Size = New System.Drawing.Size(61, 23)
        Me.PF5.TabIndex = 458
        Me.PF5.Text = "FAIL"
        Me.PF5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF5.Visible = False
        '
        'PF6
        '
        Me.PF6.BackColor = System.Drawing.Color.White
        Me.PF6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF6.ForeColor = System.Drawing.Color.Red
        Me.PF6.Location = New System.Drawing.Point(303, 140)
        Me.PF6.Name = "PF6"
        Me.PF6.Size = New System.Drawing.Size(61, 23)
        Me.PF6.TabIndex = 459
        Me.PF6.Text = "FAIL"
        Me.PF6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF6.Visible = False
        '
        'PF7
        '
        Me.PF7.BackColor = System.Drawing.Color.White
        Me.PF7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF7.ForeColor = System.Drawing.Color.Red
        Me.PF7.Location = New System.Drawing.Point(303, 165)
        Me.PF7.Name = "PF7"
        Me.PF7.Size = New System.Drawing.Size(61, 23)
        Me.PF7.TabIndex = 460
        Me.PF7.Text = "FAIL"
        Me.PF7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF7.Visible = False
        '
        'PF8
        '
        Me.PF8.BackColor = System.Drawing.Color.White
        Me.PF8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF8.ForeColor = System.Drawing.Color.Red
        Me.PF8.Location = New System.Drawing.Point(303, 191)
        Me.PF8.Name = "PF8"
        Me.PF8.Size = New System.Drawing.Size(61, 23)
        Me.PF8.TabIndex = 461
        Me.PF8.Text = "FAIL"
        Me.PF8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF8.Visible = False
        '
        'PF9
        '
        Me.PF9.BackColor = System.Drawing.Color.White
        Me.PF9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF9.ForeColor = System.Drawing.Color.Red
        Me.PF9.Location = New System.Drawing.Point(303, 217)
        Me.PF9.Name = "PF9"
        Me.PF9.Size = New System.Drawing.Size(61, 23)
        Me.PF9.TabIndex = 462
        Me.PF9.Text = "FAIL"
        Me.PF9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF9.Visible = False
        '
        'PF10
        '
        Me.PF10.BackColor = System.Drawing.Color.White
        Me.PF10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF10.ForeColor = System.Drawing.Color.Red
        Me.PF10.Location = New System.Drawing.Point(303, 243)
        Me.PF10.Name = "PF10"
        Me.PF10.Size = New System.Drawing.Size(61, 23)
        Me.PF10.TabIndex = 463
        Me.PF10.Text = "FAIL"
        Me.PF10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF10.Visible = False
        '
        'PF11
        '
        Me.PF11.BackColor = System.Drawing.Color.White
        Me.PF11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF11.ForeColor = System.Drawing.Color.Red
        Me.PF11.Location = New System.Drawing.Point(303, 269)
        Me.PF11.Name = "PF11"
        Me.PF11.Size = New System.Drawing.Size(61, 23)
        Me.PF11.TabIndex = 464
        Me.PF11.Text = "FAIL"
        Me.PF11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF11.Visible = False
        '
        'PF12
        '
        Me.PF12.BackColor = System.Drawing.Color.White
        Me.PF12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF12.ForeColor = System.Drawing.Color.Red
        Me.PF12.Location = New System.Drawing.Point(303, 294)
        Me.PF12.Name = "PF12"
        Me.PF12.Size = New System.Drawing.Size(61, 23)
        Me.PF12.TabIndex = 465
        Me.PF12.Text = "FAIL"
        Me.PF12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF12.Visible = False
        '
        'PF13
        '
        Me.PF13.BackColor = System.Drawing.Color.White
        Me.PF13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF13.ForeColor = System.Drawing.Color.Red
        Me.PF13.Location = New System.Drawing.Point(303, 321)
        Me.PF13.Name = "PF13"
        Me.PF13.Size = New System.Drawing.Size(61, 23)
        Me.PF13.TabIndex = 466
        Me.PF13.Text = "FAIL"
        Me.PF13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF13.Visible = False
        '
        'PF14
        '
        Me.PF14.BackColor = System.Drawing.Color.White
        Me.PF14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF14.ForeColor = System.Drawing.Color.Red
        Me.PF14.Location = New System.Drawing.Point(303, 347)
        Me.PF14.Name = "PF14"
        Me.PF14.Size = New System.Drawing.Size(61, 23)
        Me.PF14.TabIndex = 467
        Me.PF14.Text = "FAIL"
        Me.PF14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF14.Visible = False
        '
        'PF15
        '
        Me.PF15.BackColor = System.Drawing.Color.White
        Me.PF15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF15.ForeColor = System.Drawing.Color.Red
        Me.PF15.Location = New System.Drawing.Point(303, 373)
        Me.PF15.Name = "PF15"
        Me.PF15.Size = New System.Drawing.Size(61, 23)
        Me.PF15.TabIndex = 468
        Me.PF15.Text = "FAIL"
        Me.PF15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF15.Visible = False
        '
        'PF16
        '
        Me.PF16.BackColor = System.Drawing.Color.White
        Me.PF16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF16.ForeColor = System.Drawing.Color.Red
        Me.PF16.Location = New System.Drawing.Point(303, 399)
        Me.PF16.Name = "PF16"
        Me.PF16.Size = New System.Drawing.Size(61, 23)
        Me.PF16.TabIndex = 469
        Me.PF16.Text = "FAIL"
        Me.PF16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF16.Visible = False
        '
        'PF32
        '
        Me.PF32.BackColor = System.Drawing.Color.White
        Me.PF32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF32.ForeColor = System.Drawing.Color.Red
        Me.PF32.Location = New System.Drawing.Point(669, 400)
        Me.PF32.Name = "PF32"
        Me.PF32.Size = New System.Drawing.Size(61, 23)
        Me.PF32.TabIndex = 485
        Me.PF32.Text = "FAIL"
        Me.PF32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF32.Visible = False
        '
        'PF31
        '
        Me.PF31.BackColor = System.Drawing.Color.White
        Me.PF31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF31.ForeColor = System.Drawing.Color.Red
        Me.PF31.Location = New System.Drawing.Point(669, 374)
        Me.PF31.Name = "PF31"
        Me.PF31.Size = New System.Drawing.Size(61, 23)
        Me.PF31.TabIndex = 484
        Me.PF31.Text = "FAIL"
        Me.PF31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF31.Visible = False
        '
        'PF30
        '
        Me.PF30.BackColor = System.Drawing.Color.White
        Me.PF30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF30.ForeColor = System.Drawing.Color.Red
        Me.PF30.Location = New System.Drawing.Point(669, 348)
        Me.PF30.Name = "PF30"
        Me.PF30.Size = New System.Drawing.Size(61, 23)
        Me.PF30.TabIndex = 483
        Me.PF30.Text = "FAIL"
        Me.PF30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF30.Visible = False
        '
        'PF29
        '
        Me.PF29.BackColor = System.Drawing.Color.White
        Me.PF29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF29.ForeColor = System.Drawing.Color.Red
        Me.PF29.Location = New System.Drawing.Point(669, 322)
        Me.PF29.Name = "PF29"
        Me.PF29.Size = New System.Drawing.Size(61, 23)
        Me.PF29.TabIndex = 482
        Me.PF29.Text = "FAIL"
        Me.PF29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF29.Visible = False
        '
        'PF28
        '
        Me.PF28.BackColor = System.Drawing.Color.White
        Me.PF28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF28.ForeColor = System.Drawing.Color.Red
        Me.PF28.Location = New System.Drawing.Point(669, 295)
        Me.PF28.Name = "PF28"
        Me.PF28.Size = New System.Drawing.Size(61, 23)
        Me.PF28.TabIndex = 481
        Me.PF28.Text = "FAIL"
        Me.PF28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF28.Visible = False
        '
        'PF27
        '
        Me.PF27.BackColor = System.Drawing.Color.White
        Me.PF27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF27.ForeColor = System.Drawing.Color.Red
        Me.PF27.Location = New System.Drawing.Point(669, 270)
        Me.PF27.Name = "PF27"
        Me.PF27.Size = New System.Drawing.Size(61, 23)
        Me.PF27.TabIndex = 480
        Me.PF27.Text = "FAIL"
        Me.PF27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF27.Visible = False
        '
        'PF26
        '
        Me.PF26.BackColor = System.Drawing.Color.White
        Me.PF26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF26.ForeColor = System.Drawing.Color.Red
        Me.PF26.Location = New System.Drawing.Point(669, 244)
        Me.PF26.Name = "PF26"
        Me.PF26.Size = New System.Drawing.Size(61, 23)
        Me.PF26.TabIndex = 479
        Me.PF26.Text = "FAIL"
        Me.PF26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF26.Visible = False
        '
        'PF25
        '
        Me.PF25.BackColor = System.Drawing.Color.White
        Me.PF25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF25.ForeColor = System.Drawing.Color.Red
        Me.PF25.Location = New System.Drawing.Point(669, 218)
        Me.PF25.Name = "PF25"
        Me.PF25.Size = New System.Drawing.Size(61, 23)
        Me.PF25.TabIndex = 478
        Me.PF25.Text = "FAIL"
        Me.PF25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF25.Visible = False
        '
        'PF24
        '
        Me.PF24.BackColor = System.Drawing.Color.White
        Me.PF24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF24.ForeColor = System.Drawing.Color.Red
        Me.PF24.Location = New System.Drawing.Point(669, 192)
        Me.PF24.Name = "PF24"
        Me.PF24.Size = New System.Drawing.Size(61, 23)
        Me.PF24.TabIndex = 477
        Me.PF24.Text = "FAIL"
        Me.PF24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF24.Visible = False
        '
        'PF23
        '
        Me.PF23.BackColor = System.Drawing.Color.White
        Me.PF23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF23.ForeColor = System.Drawing.Color.Red
        Me.PF23.Location = New System.Drawing.Point(669, 166)
        Me.PF23.Name = "PF23"
        Me.PF23.Size = New System.Drawing.Size(61, 23)
        Me.PF23.TabIndex = 476
        Me.PF23.Text = "FAIL"
        Me.PF23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF23.Visible = False
        '
        'PF22
        '
        Me.PF22.BackColor = System.Drawing.Color.White
        Me.PF22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF22.ForeColor = System.Drawing.Color.Red
        Me.PF22.Location = New System.Drawing.Point(669, 141)
        Me.PF22.Name = "PF22"
        Me.PF22.Size = New System.Drawing.Size(61, 23)
        Me.PF22.TabIndex = 475
        Me.PF22.Text = "FAIL"
        Me.PF22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF22.Visible = False
        '
        'PF21
        '
        Me.PF21.BackColor = System.Drawing.Color.White
        Me.PF21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF21.ForeColor = System.Drawing.Color.Red
        Me.PF21.Location = New System.Drawing.Point(669, 114)
        Me.PF21.Name = "PF21"
        Me.PF21.Size = New System.Drawing.Size(61, 23)
        Me.PF21.TabIndex = 474
        Me.PF21.Text = "FAIL"
        Me.PF21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF21.Visible = False
        '
        'PF20
        '
        Me.PF20.BackColor = System.Drawing.Color.White
        Me.PF20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF20.ForeColor = System.Drawing.Color.Red
        Me.PF20.Location = New System.Drawing.Point(669, 88)
        Me.PF20.Name = "PF20"
        Me.PF20.Size = New System.Drawing.Size(61, 23)
        Me.PF20.TabIndex = 473
        Me.PF20.Text = "FAIL"
        Me.PF20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF20.Visible = False
        '
        'PF19
        '
        Me.PF19.BackColor = System.Drawing.Color.White
        Me.PF19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF19.ForeColor = System.Drawing.Color.Red
        Me.PF19.Location = New System.Drawing.Point(669, 63)
        Me.PF19.Name = "PF19"
        Me.PF19.Size = New System.Drawing.Size(61, 23)
        Me.PF19.TabIndex = 472
        Me.PF19.Text = "FAIL"
        Me.PF19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF19.Visible = False
        '
        'PF18
        '
        Me.PF18.BackColor = System.Drawing.Color.White
        Me.PF18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF18.ForeColor = System.Drawing.Color.Red
        Me.PF18.Location = New System.Drawing.Point(669, 36)
        Me.PF18.Name = "PF18"
        Me.PF18.Size = New System.Drawing.Size(61, 23)
        Me.PF18.TabIndex = 471
        Me.PF18.Text = "FAIL"
        Me.PF18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF18.Visible = False
        '
        'PF17
        '
        Me.PF17.BackColor = System.Drawing.Color.White
        Me.PF17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF17.ForeColor = System.Drawing.Color.Red
        Me.PF17.Location = New System.Drawing.Point(669, 10)
        Me.PF17.Name = "PF17"
        Me.PF17.Size = New System.Drawing.Size(61, 23)
        Me.PF17.TabIndex = 470
        Me.PF17.Text = "FAIL"
        Me.PF17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF17.Visible = False
        '
        'PF48
        '
        Me.PF48.BackColor = System.Drawing.Color.White
        Me.PF48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF48.ForeColor = System.Drawing.Color.Red
        Me.PF48.Location = New System.Drawing.Point(1035, 400)
        Me.PF48.Name = "PF48"
        Me.PF48.Size = New System.Drawing.Size(61, 23)
        Me.PF48.TabIndex = 501
        Me.PF48.Text = "FAIL"
        Me.PF48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF48.Visible = False
        '
        'PF47
        '
        Me.PF47.BackColor = System.Drawing.Color.White
        Me.PF47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF47.ForeColor = System.Drawing.Color.Red
        Me.PF47.Location = New System.Drawing.Point(1035, 374)
        Me.PF47.Name = "PF47"
        Me.PF47.Size = New System.Drawing.Size(61, 23)
        Me.PF47.TabIndex = 500
        Me.PF47.Text = "FAIL"
        Me.PF47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF47.Visible = False
        '
        'PF46
        '
        Me.PF46.BackColor = System.Drawing.Color.White
        Me.PF46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF46.ForeColor = System.Drawing.Color.Red
        Me.PF46.Location = New System.Drawing.Point(1035, 348)
        Me.PF46.Name = "PF46"
        Me.PF46.Size = New System.Drawing.Size(61, 23)
        Me.PF46.TabIndex = 499
        Me.PF46.Text = "FAIL"
        Me.PF46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF46.Visible = False
        '
        'PF45
        '
        Me.PF45.BackColor = System.Drawing.Color.White
        Me.PF45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF45.ForeColor = System.Drawing.Color.Red
        Me.PF45.Location = New System.Drawing.Point(1035, 322)
        Me.PF45.Name = "PF45"
        Me.PF45.Size = New System.Drawing.Size(61, 23)
        Me.PF45.TabIndex = 498
        Me.PF45.Text = "FAIL"
        Me.PF45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF45.Visible = False
        '
        'PF44
        '
        Me.PF44.BackColor = System.Drawing.Color.White
        Me.PF44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF44.ForeColor = System.Drawing.Color.Red
        Me.PF44.Location = New System.Drawing.Point(1035, 295)
        Me.PF44.Name = "PF44"
        Me.PF44.Size = New System.Drawing.Size(61, 23)
        Me.PF44.TabIndex = 497
        Me.PF44.Text = "FAIL"
        Me.PF44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF44.Visible = False
        '
        'PF43
        '
        Me.PF43.BackColor = System.Drawing.Color.White
        Me.PF43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF43.ForeColor = System.Drawing.Color.Red
        Me.PF43.Location = New System.Drawing.Point(1035, 270)
        Me.PF43.Name = "PF43"
        Me.PF43.Size = New System.Drawing.Size(61, 23)
        Me.PF43.TabIndex = 496
        Me.PF43.Text = "FAIL"
        Me.PF43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF43.Visible = False
        '
        'PF42
        '
        Me.PF42.BackColor = System.Drawing.Color.White
        Me.PF42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF42.ForeColor = System.Drawing.Color.Red
        Me.PF42.Location = New System.Drawing.Point(1035, 244)
        Me.PF42.Name = "PF42"
        Me.PF42.Size = New System.Drawing.Size(61, 23)
        Me.PF42.TabIndex = 495
        Me.PF42.Text = "FAIL"
        Me.PF42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF42.Visible = False
        '
        'PF41
        '
        Me.PF41.BackColor = System.Drawing.Color.White
        Me.PF41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF41.ForeColor = System.Drawing.Color.Red
        Me.PF41.Location = New System.Drawing.Point(1035, 218)
        Me.PF41.Name = "PF41"
        Me.PF41.Size = New System.Drawing.Size(61, 23)
        Me.PF41.TabIndex = 494
        Me.PF41.Text = "FAIL"
        Me.PF41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF41.Visible = False
        '
        'PF40
        '
        Me.PF40.BackColor = System.Drawing.Color.White
        Me.PF40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF40.ForeColor = System.Drawing.Color.Red
        Me.PF40.Location = New System.Drawing.Point(1035, 192)
        Me.PF40.Name = "PF40"
        Me.PF40.Size = New System.Drawing.Size(61, 23)
        Me.PF40.TabIndex = 493
        Me.PF40.Text = "FAIL"
        Me.PF40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF40.Visible = False
        '
        'PF39
        '
        Me.PF39.BackColor = System.Drawing.Color.White
        Me.PF39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF39.ForeColor = System.Drawing.Color.Red
        Me.PF39.Location = New System.Drawing.Point(1035, 166)
        Me.PF39.Name = "PF39"
        Me.PF39.Size = New System.Drawing.Size(61, 23)
        Me.PF39.TabIndex = 492
        Me.PF39.Text = "FAIL"
        Me.PF39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF39.Visible = False
        '
        'PF38
        '
        Me.PF38.BackColor = System.Drawing.Color.White
        Me.PF38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF38.ForeColor = System.Drawing.Color.Red
        Me.PF38.Location = New System.Drawing.Point(1035, 141)
        Me.PF38.Name = "PF38"
        Me.PF38.Size = New System.Drawing.Size(61, 23)
        Me.PF38.TabIndex = 491
        Me.PF38.Text = "FAIL"
        Me.PF38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF38.Visible = False
        '
        'PF37
        '
        Me.PF37.BackColor = System.Drawing.Color.White
        Me.PF37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF37.ForeColor = System.Drawing.Color.Red
        Me.PF37.Location = New System.Drawing.Point(1035, 114)
        Me.PF37.Name = "PF37"
        Me.PF37.Size = New System.Drawing.Size(61, 23)
        Me.PF37.TabIndex = 490
        Me.PF37.Text = "FAIL"
        Me.PF37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF37.Visible = False
        '
        'PF36
        '
        Me.PF36.BackColor = System.Drawing.Color.White
        Me.PF36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF36.ForeColor = System.Drawing.Color.Red
        Me.PF36.Location = New System.Drawing.Point(1035, 88)
        Me.PF36.Name = "PF36"
        Me.PF36.Size = New System.Drawing.Size(61, 23)
        Me.PF36.TabIndex = 489
        Me.PF36.Text = "FAIL"
        Me.PF36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF36.Visible = False
        '
        'PF35
        '
        Me.PF35.BackColor = System.Drawing.Color.White
        Me.PF35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF35.ForeColor = System.Drawing.Color.Red
        Me.PF35.Location = New System.Drawing.Point(1035, 63)
        Me.PF35.Name = "PF35"
        Me.PF35.Size = New System.Drawing.Size(61, 23)
        Me.PF35.TabIndex = 488
        Me.PF35.Text = "FAIL"
        Me.PF35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF35.Visible = False
        '
        'PF34
        '
        Me.PF34.BackColor = System.Drawing.Color.White
        Me.PF34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF34.ForeColor = System.Drawing.Color.Red
        Me.PF34.Location = New System.Drawing.Point(1035, 36)
        Me.PF34.Name = "PF34"
        Me.PF34.Size = New System.Drawing.Size(61, 23)
        Me.PF34.TabIndex = 487
        Me.PF34.Text = "FAIL"
        Me.PF34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF34.Visible = False
        '
        'PF33
        '
        Me.PF33.BackColor = System.Drawing.Color.White
        Me.PF33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF33.ForeColor = System.Drawing.Color.Red
        Me.PF33.Location = New System.Drawing.Point(1035, 10)
        Me.PF33.Name = "PF33"
        Me.PF33.Size = New System.Drawing.Size(61, 23)
        Me.PF33.TabIndex = 486
        Me.PF33.Text = "FAIL"
        Me.PF33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PF33.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'DOWN0
        '
        Me.DOWN0.BackColor = System.Drawing.Color.White
        Me.DOWN0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DOWN0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOWN0.ForeColor = System.Drawing.Color.Red
        Me.DOWN0.Location = New System.Drawing.Point(236, 462)
        Me.DOWN0.Name = "DOWN0"
        Me.DOWN0.Size = New System.Drawing.Size(61, 23)
        Me.DOWN0.TabIndex = 502
        Me.DOWN0.Text = "FAIL"
        Me.DOWN0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DOWN0.Visible = False
        '
        'UP0
        '
        Me.UP0.BackColor = System.Drawing.Color.White
        Me.UP0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UP0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UP0.ForeColor = System.Drawing.Color.Red
        Me.UP0.Location = New System.Drawing.Point(303, 462)
        Me.UP0.Name = "UP0"
        Me.UP0.Size = New System.Drawing.Size(61, 23)
        Me.UP0.TabIndex = 503
        Me.UP0.Text = "FAIL"
        Me.UP0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UP0.Visible = False
        '
        'UP1
        '
        Me.UP1.BackColor = System.Drawing.Color.White
        Me.UP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UP1.ForeColor = System.Drawing.Color.Red
        Me.UP1.Location = New System.Drawing.Point(303, 488)
        Me.UP1.Name = "UP1"
        Me.UP1.Size = New System.Drawing.Size(61, 23)
        Me.UP1.TabIndex = 505
        Me.UP1.Text = "FAIL"
        Me.UP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UP1.Visible = False
        '
        'DOWN1
        '
        Me.DOWN1.BackColor = System.Drawing.Color.White
        Me.DOWN1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DOWN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOWN1.ForeColor = System.Drawing.Color.Red
        Me.DOWN1.Location = New System.Drawing.Point(236, 488)
        Me.DOWN1.Name = "DOWN1"
        Me.DOWN1.Size = New System.Drawing.Size(61, 23)
        Me.DOWN1.TabIndex = 504
        Me.DOWN1.Text = "FAIL"
        Me.DOWN1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DOWN1.Visible = False
        '
        'UP2
        '
        Me.UP2.BackColor = System.Drawing.Color.White
        Me.UP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UP2.ForeColor = System.Drawing.Color.Red
        Me.UP2.Location = New System.Drawing.Point(303, 514)
        Me.UP2.Name = "UP2"
        Me.UP2.Size = New System.Drawing.Size(61, 23)
        Me.UP2.TabIndex = 507
        Me.UP2.Text = "FAIL"
        Me.UP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UP2.Visible = False
        '
        'DOWN2
        '
        Me.DOWN2.BackColor = System.Drawing.Color.White
        Me.DOWN2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DOWN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOWN2.ForeColor = System.Drawing.Color.Red
        Me.DOWN2.Location = New System.Drawing.Point(236, 514)
        Me.DOWN2.Name = "DOWN2"
        Me.DOWN2.Size = New System.Drawing.Size(61, 23)
        Me.DOWN2.TabIndex = 506
        Me.DOWN2.Text = "FAIL"
        Me.DOWN2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DOWN2.Visible = False
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(309, 439)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(78, 13)
        Me.Label90.TabIndex = 508
        Me.Label90.Text = "Pull Up Jumper"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(205, 439)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(92, 13)
        Me.Label91.TabIndex = 509
        Me.Label91.Text = "Pull Down Jumper"
        '
        'Clear
        '
        Me.Clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear.Location = New System.Drawing.Point(580, 435)
        Me.Clear.Name = "Clear"
        Me.Clear.Size = New System.Drawing.Size(260, 112)
        Me.Clear.TabIndex = 510
        Me.Clear.Text = "Clear Test"
        Me.Clear.UseVisualStyleBackColor = True
        '
        'PF0
        '
        Me.PF0.BackColor = System.Drawing.Color.White
        Me.PF0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PF0.ForeColor = System.Drawing.Color.Red
        Me.PF0.Location = New System.Drawing.Point(453, 462)
        Me.PF0.Name = "PF0"
        Me.PF0.Size = New System.Drawing.Size(61, 23)
        Me.PF0.TabIndex = 511
        Me.PF0.Text = "FAIL"
        Me.PF0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AD0
        '
        Me.AD0.Location = New System.Drawing.Point(116, 835)
        Me.AD0.Maximum = 255
        Me.AD0.Name = "AD0"
        Me.AD0.Size = New System.Drawing.Size(181, 20)
        Me.AD0.Step = 1
        Me.AD0.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD0.TabIndex = 512
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(426, 439)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(108, 13)
        Me.Label52.TabIndex = 513
        Me.Label52.Text = "Program/Run Jumper"
        '
        'Skip
        '
        Me.Skip.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Skip.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Skip.Location = New System.Drawing.Point(303, 553)
        Me.Skip.Name = "Skip"
        Me.Skip.Size = New System.Drawing.Size(122, 40)
        Me.Skip.TabIndex = 516
        Me.Skip.Text = "Skip"
        Me.Skip.UseVisualStyleBackColor = True
        '
        'Fail
        '
        Me.Fail.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.Fail.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fail.Location = New System.Drawing.Point(160, 553)
        Me.Fail.Name = "Fail"
        Me.Fail.Size = New System.Drawing.Size(122, 40)
        Me.Fail.TabIndex = 515
        Me.Fail.Text = "Fail"
        Me.Fail.UseVisualStyleBackColor = True
        '
        'Pass
        '
        Me.Pass.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Pass.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pass.Location = New System.Drawing.Point(20, 553)
        Me.Pass.Name = "Pass"
        Me.Pass.Size = New System.Drawing.Size(122, 40)
        Me.Pass.TabIndex = 514
        Me.Pass.Text = "Pass"
        Me.Pass.UseVisualStyleBackColor = True
        '
        'frmAD1216_Quality
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1106, 607)
        Me.Controls.Add(Me.Skip)
        Me.Controls.Add(Me.Fail)
        Me.Controls.Add(Me.Pass)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.AD0)
        Me.Controls.Add(Me.PF0)
        Me.Controls.Add(Me.Clear)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.UP2)
        Me.Controls.Add(Me.DOWN2)
        Me.Controls.Add(Me.UP1)
        Me.Controls.Add(Me.DOWN1)
        Me.Controls.Add(Me.UP0)
        Me.Controls.Add(Me.DOWN0)
        Me.Controls.Add(Me.PF48)
        Me.Controls.Add(Me.PF47)
        Me.Controls.Add(Me.PF46)
        Me.Controls.Add(Me.PF45)
        Me.Controls.Add(Me.PF44)
        Me.Controls.Add(Me.PF43)
        Me.Controls.Add(Me.PF42)
        Me.Controls.Add(Me.PF41)
        Me.Controls.Add(Me.PF40)
        Me.Controls.Add(Me.PF39)
        Me.Controls.Add(Me.PF38)
        Me.Controls.Add(Me.PF37)
        Me.Controls.Add(Me.PF36)
        Me.Controls.Add(Me.PF35)
        Me.Controls.Add(Me.PF34)
        Me.Controls.Add(Me.PF33)
        Me.Controls.Add(Me.PF32)
        Me.Controls.Add(Me.PF31)
        Me.Controls.Add(Me.PF30)
        Me.Controls.Add(Me.PF29)
        Me.Controls.Add(Me.PF28)
        Me.Controls.Add(Me.PF27)
        Me.Controls.Add(Me.PF26)
        Me.Controls.Add(Me.PF25)
        Me.Controls.Add(Me.PF24)
        Me.Controls.Add(Me.PF23)
        Me.Controls.Add(Me.PF22)
        Me.Controls.Add(Me.PF21)
        Me.Controls.Add(Me.PF20)
        Me.Controls.Add(Me.PF19)
        Me.Controls.Add(Me.PF18)
        Me.Controls.Add(Me.PF17)
        Me.Controls.Add(Me.PF16)
        Me.Controls.Add(Me.PF15)
        Me.Controls.Add(Me.PF14)
        Me.Controls.Add(Me.PF13)
        Me.Controls.Add(Me.PF12)
        Me.Controls.Add(Me.PF11)
        Me.Controls.Add(Me.PF10)
        Me.Controls.Add(Me.PF9)
        Me.Controls.Add(Me.PF8)
        Me.Controls.Add(Me.PF7)
        Me.Controls.Add(Me.PF6)
        Me.Controls.Add(Me.PF5)
        Me.Controls.Add(Me.PF4)
        Me.Controls.Add(Me.PF3)
        Me.Controls.Add(Me.PF2)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.PF1)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.chkLoop)
        Me.Controls.Add(Me.BIT12C)
        Me.Controls.Add(Me.BIT8C)
        Me.Controls.Add(Me.BIT12B)
        Me.Controls.Add(Me.BIT8B)
        Me.Controls.Add(Me.BIT12A)
        Me.Controls.Add(Me.BIT8A)
        Me.Controls.Add(Me.MD2)
        Me.Controls.Add(Me.MD1)
        Me.Controls.Add(Me.MD0)
        Me.Controls.Add(Me.ADT48)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.AD48)
        Me.Controls.Add(Me.ADT47)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.AD47)
        Me.Controls.Add(Me.ADT46)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.AD46)
        Me.Controls.Add(Me.ADT45)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.AD45)
        Me.Controls.Add(Me.ADT44)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.AD44)
        Me.Controls.Add(Me.ADT43)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.AD43)
        Me.Controls.Add(Me.ADT42)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.AD42)
        Me.Controls.Add(Me.ADT41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.AD41)
        Me.Controls.Add(Me.ADT40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.AD40)
        Me.Controls.Add(Me.ADT39)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.AD39)
        Me.Controls.Add(Me.ADT38)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.AD38)
        Me.Controls.Add(Me.ADT37)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.AD37)
        Me.Controls.Add(Me.ADT36)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.AD36)
        Me.Controls.Add(Me.ADT35)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.AD35)
        Me.Controls.Add(Me.ADT34)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.AD34)
        Me.Controls.Add(Me.ADT33)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.AD33)
        Me.Controls.Add(Me.ADT32)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.AD32)
        Me.Controls.Add(Me.ADT31)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.AD31)
        Me.Controls.Add(Me.ADT30)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.AD30)
        Me.Controls.Add(Me.ADT29)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.AD29)
        Me.Controls.Add(Me.ADT28)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.AD28)
        Me.Controls.Add(Me.ADT27)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.AD27)
        Me.Controls.Add(Me.ADT26)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.AD26)
        Me.Controls.Add(Me.ADT25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.AD25)
        Me.Controls.Add(Me.ADT24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.AD24)
        Me.Controls.Add(Me.ADT23)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.AD23)
        Me.Controls.Add(Me.ADT22)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.AD22)
        Me.Controls.Add(Me.ADT21)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.AD21)
        Me.Controls.Add(Me.ADT20)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.AD20)
        Me.Controls.Add(Me.ADT19)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.AD19)
        Me.Controls.Add(Me.ADT18)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.AD18)
        Me.Controls.Add(Me.ADT17)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.AD17)
        Me.Controls.Add(Me.ADT16)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.AD16)
        Me.Controls.Add(Me.ADT15)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.AD15)
        Me.Controls.Add(Me.ADT14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.AD14)
        Me.Controls.Add(Me.ADT13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.AD13)
        Me.Controls.Add(Me.ADT12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.AD12)
        Me.Controls.Add(Me.ADT11)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.AD11)
        Me.Controls.Add(Me.ADT10)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.AD10)
        Me.Controls.Add(Me.ADT9)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.AD9)
        Me.Controls.Add(Me.ADT8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.AD8)
        Me.Controls.Add(Me.ADT7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.AD7)
        Me.Controls.Add(Me.ADT6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.AD6)
        Me.Controls.Add(Me.ADT5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.AD5)
        Me.Controls.Add(Me.ADT4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.AD4)
        Me.Controls.Add(Me.ADT3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.AD3)
        Me.Controls.Add(Me.ADT2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AD2)
        Me.Controls.Add(Me.ADT1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AD1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAD1216_Quality"
        Me.Text = "AD1216 Quality Control and Diagnostics"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
