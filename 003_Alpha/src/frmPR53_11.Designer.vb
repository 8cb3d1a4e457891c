<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmPR53_11
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPR53_11))
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TotalCost = New System.Windows.Forms.TextBox()
        Me.Cost4 = New System.Windows.Forms.TextBox()
        Me.Cost3 = New System.Windows.Forms.TextBox()
        Me.Cost2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Cost1 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Price = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TotalWatts = New System.Windows.Forms.TextBox()
        Me.Watts4 = New System.Windows.Forms.TextBox()
        Me.Watts3 = New System.Windows.Forms.TextBox()
        Me.Watts2 = New System.Windows.Forms.TextBox()
        Me.Watts1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.kWh = New System.Windows.Forms.Label()
        Me.TotalKWH = New System.Windows.Forms.TextBox()
        Me.KWH4 = New System.Windows.Forms.TextBox()
        Me.KWH3 = New System.Windows.Forms.TextBox()
        Me.KWH2 = New System.Windows.Forms.TextBox()
        Me.KWH1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SystemVolts = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RefreshRate = New System.Windows.Forms.NumericUpDown()
        Me.FWVersion = New System.Windows.Forms.TextBox()
        Me.MaxChannels = New System.Windows.Forms.TextBox()
        Me.MaxAmps = New System.Windows.Forms.TextBox()
        Me.ModelVariant = New System.Windows.Forms.TextBox()
        Me.ACC4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AC4 = New System.Windows.Forms.ProgressBar()
        Me.ACC3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AC3 = New System.Windows.Forms.ProgressBar()
        Me.ACC2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AC2 = New System.Windows.Forms.ProgressBar()
        Me.ACC1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AC1 = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.kWhTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3.SuspendLayout()
        CType(Me.Price, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SystemVolts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.RefreshRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(917, 170)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 13)
        Me.Label13.TabIndex = 608
        Me.Label13.Text = "Total Cost"
        '
        'TotalCost
        '
        Me.TotalCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCost.Location = New System.Drawing.Point(903, 147)
        Me.TotalCost.Name = "TotalCost"
        Me.TotalCost.Size = New System.Drawing.Size(92, 21)
        Me.TotalCost.TabIndex = 607
        Me.TotalCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cost4
        '
        Me.Cost4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost4.Location = New System.Drawing.Point(903, 121)
        Me.Cost4.Name = "Cost4"
        Me.Cost4.Size = New System.Drawing.Size(92, 20)
        Me.Cost4.TabIndex = 604
        Me.Cost4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cost3
        '
        Me.Cost3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost3.Location = New System.Drawing.Point(903, 95)
        Me.Cost3.Name = "Cost3"
        Me.Cost3.Size = New System.Drawing.Size(92, 20)
        Me.Cost3.TabIndex = 603
        Me.Cost3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cost2
        '
        Me.Cost2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost2.Location = New System.Drawing.Point(903, 69)
        Me.Cost2.Name = "Cost2"
        Me.Cost2.Size = New System.Drawing.Size(92, 20)
        Me.Cost2.TabIndex = 602
        Me.Cost2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(931, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 601
        Me.Label12.Text = "Cost"
        '
        'Cost1
        '
        Me.Cost1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost1.Location = New System.Drawing.Point(903, 43)
        Me.Cost1.Name = "Cost1"
        Me.Cost1.Size = New System.Drawing.Size(92, 20)
        Me.Cost1.TabIndex = 600
        Me.Cost1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Price)
        Me.GroupBox3.Location = New System.Drawing.Point(316, 165)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(146, 56)
        Me.GroupBox3.TabIndex = 599
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Price per kWh"
        '
        'Price
        '
        Me.Price.DecimalPlaces = 4
        Me.Price.Location = New System.Drawing.Point(6, 22)
        Me.Price.Maximum = New Decimal(New Integer() {9999999, 0, 0, 262144})
        Me.Price.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Price.Name = "Price"
        Me.Price.Size = New System.Drawing.Size(120, 20)
        Me.Price.TabIndex = 1
        Me.Price.Value = New Decimal(New Integer() {1039, 0, 0, 262144})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(723, 170)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 13)
        Me.Label11.TabIndex = 598
        Me.Label11.Text = "Total Watts"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(723, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 13)
        Me.Label10.TabIndex = 597
        Me.Label10.Text = "Watts"
        '
        'TotalWatts
        '
        Me.TotalWatts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalWatts.Location = New System.Drawing.Point(707, 147)
        Me.TotalWatts.Name = "TotalWatts"
        Me.TotalWatts.Size = New System.Drawing.Size(92, 21)
        Me.TotalWatts.TabIndex = 596
        Me.TotalWatts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Watts4
        '
        Me.Watts4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Watts4.Location = New System.Drawing.Point(707, 121)
        Me.Watts4.Name = "Watts4"
        Me.Watts4.Size = New System.Drawing.Size(92, 20)
        Me.Watts4.TabIndex = 593
        Me.Watts4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Watts3
        '
        Me.Watts3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Watts3.Location = New System.Drawing.Point(707, 95)
        Me.Watts3.Name = "Watts3"
        Me.Watts3.Size = New System.Drawing.Size(92, 20)
        Me.Watts3.TabIndex = 592
        Me.Watts3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Watts2
        '
        Me.Watts2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Watts2.Location = New System.Drawing.Point(707, 69)
        Me.Watts2.Name = "Watts2"
        Me.Watts2.Size = New System.Drawing.Size(92, 20)
        Me.Watts2.TabIndex = 591
        Me.Watts2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Watts1
        '
        Me.Watts1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Watts1.Location = New System.Drawing.Point(707, 43)
        Me.Watts1.Name = "Watts1"
        Me.Watts1.Size = New System.Drawing.Size(92, 20)
        Me.Watts1.TabIndex = 590
        Me.Watts1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(819, 170)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 589
        Me.Label9.Text = "Total kWh"
        '
        'kWh
        '
        Me.kWh.AutoSize = True
        Me.kWh.Location = New System.Drawing.Point(829, 27)
        Me.kWh.Name = "kWh"
        Me.kWh.Size = New System.Drawing.Size(30, 13)
        Me.kWh.TabIndex = 588
        Me.kWh.Text = "kWh"
        '
        'TotalKWH
        '
        Me.TotalKWH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalKWH.Location = New System.Drawing.Point(805, 147)
        Me.TotalKWH.Name = "TotalKWH"
        Me.TotalKWH.Size = New System.Drawing.Size(92, 21)
        Me.TotalKWH.TabIndex = 587
        Me.TotalKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KWH4
        '
        Me.KWH4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KWH4.Location = New System.Drawing.Point(805, 121)
        Me.KWH4.Name = "KWH4"
        Me.KWH4.Size = New System.Drawing.Size(92, 20)
        Me.KWH4.TabIndex = 584
        Me.KWH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KWH3
        '
        Me.KWH3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KWH3.Location = New System.Drawing.Point(805, 95)
        Me.KWH3.Name = "KWH3"
        Me.KWH3.Size = New System.Drawing.Size(92, 20)
        Me.KWH3.TabIndex = 583
        Me.KWH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KWH2
        '
        Me.KWH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KWH2.Location = New System.Drawing.Point(805, 69)
        Me.KWH2.Name = "KWH2"
        Me.KWH2.Size = New System.Drawing.Size(92, 20)
        Me.KWH2.TabIndex = 582
        Me.KWH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KWH1
        '
        Me.KWH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KWH1.Location = New System.Drawing.Point(805, 43)
        Me.KWH1.Name = "KWH1"
        Me.KWH1.Size = New System.Drawing.Size(92, 20)
        Me.KWH1.TabIndex = 581
        Me.KWH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SystemVolts)
        Me.GroupBox2.Location = New System.Drawing.Point(164, 165)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(146, 56)
        Me.GroupBox2.TabIndex = 580
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "System Voltage"
        '
        'SystemVolts
        '
        Me.SystemVolts.Location = New System.Drawing.Point(10, 19)
        Me.SystemVolts.Maximum = New Decimal(New Integer() {277, 0, 0, 0})
        Me.SystemVolts.Minimum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.SystemVolts.Name = "SystemVolts"
        Me.SystemVolts.Size = New System.Drawing.Size(120, 20)
        Me.SystemVolts.TabIndex = 0
        Me.SystemVolts.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RefreshRate)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 165)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(146, 56)
        Me.GroupBox1.TabIndex = 579
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Refresh Interval Seconds"
        '
        'RefreshRate
        '
        Me.RefreshRate.Location = New System.Drawing.Point(10, 19)
        Me.RefreshRate.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.RefreshRate.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(120, 20)
        Me.RefreshRate.TabIndex = 0
        Me.RefreshRate.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'FWVersion
        '
        Me.FWVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FWVersion.Location = New System.Drawing.Point(518, 12)
        Me.FWVersion.Name = "FWVersion"
        Me.FWVersion.Size = New System.Drawing.Size(116, 20)
        Me.FWVersion.TabIndex = 578
        Me.FWVersion.Text = "Unknown Version"
        Me.FWVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxChannels
        '
        Me.MaxChannels.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxChannels.Location = New System.Drawing.Point(396, 12)
        Me.MaxChannels.Name = "MaxChannels"
        Me.MaxChannels.Size = New System.Drawing.Size(116, 20)
        Me.MaxChannels.TabIndex = 577
        Me.MaxChannels.Text = "Unknown Channels"
        Me.MaxChannels.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxAmps
        '
        Me.MaxAmps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxAmps.Location = New System.Drawing.Point(245, 12)
        Me.MaxAmps.Name = "MaxAmps"
        Me.MaxAmps.Size = New System.Drawing.Size(144, 20)
        Me.MaxAmps.TabIndex = 576
        Me.MaxAmps.Text = "Unknown Max Amps"
        Me.MaxAmps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ModelVariant
        '
        Me.ModelVariant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModelVariant.Location = New System.Drawing.Point(12, 12)
        Me.ModelVariant.Name = "ModelVariant"
        Me.ModelVariant.Size = New System.Drawing.Size(227, 20)
        Me.ModelVariant.TabIndex = 575
        Me.ModelVariant.Text = "Unknown Model"
        Me.ModelVariant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ACC4
        '
        Me.ACC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACC4.Location = New System.Drawing.Point(551, 121)
        Me.ACC4.Name = "ACC4"
        Me.ACC4.Size = New System.Drawing.Size(149, 20)
        Me.ACC4.TabIndex = 568
        Me.ACC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 567
        Me.Label4.Text = "4"
        '
        'AC4
        '
        Me.AC4.Location = New System.Drawing.Point(38, 121)
        Me.AC4.Maximum = 6000
        Me.AC4.Name = "AC4"
        Me.AC4.Size = New System.Drawing.Size(504, 20)
        Me.AC4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AC4.TabIndex = 566
        '
        'ACC3
        '
        Me.ACC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACC3.Location = New System.Drawing.Point(551, 95)
        Me.ACC3.Name = "ACC3"
        Me.ACC3.Size = New System.Drawing.Size(149, 20)
        Me.ACC3.TabIndex = 565
        Me.ACC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 564
        Me.Label3.Text = "3"
        '
        'AC3
        '
        Me.AC3.Location = New System.Drawing.Point(38, 95)
        Me.AC3.Maximum = 6000
        Me.AC3.Name = "AC3"
        Me.AC3.Size = New System.Drawing.Size(504, 20)
        Me.AC3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AC3.TabIndex = 563
        '
        'ACC2
        '
        Me.ACC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACC2.Location = New System.Drawing.Point(551, 69)
        Me.ACC2.Name = "ACC2"
        Me.ACC2.Size = New System.Drawing.Size(149, 20)
        Me.ACC2.TabIndex = 562
        Me.ACC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 561
        Me.Label2.Text = "2"
        '
        'AC2
        '
        Me.AC2.Location = New System.Drawing.Point(38, 69)
        Me.AC2.Maximum = 6000
        Me.AC2.Name = "AC2"
        Me.AC2.Size = New System.Drawing.Size(504, 20)
        Me.AC2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AC2.TabIndex = 560
        '
        'ACC1
        '
        Me.ACC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACC1.Location = New System.Drawing.Point(551, 43)
        Me.ACC1.Name = "ACC1"
        Me.ACC1.Size = New System.Drawing.Size(149, 20)
        Me.ACC1.TabIndex = 559
        Me.ACC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 558
        Me.Label1.Text = "1"
        '
        'AC1
        '
        Me.AC1.Location = New System.Drawing.Point(38, 43)
        Me.AC1.Maximum = 6000
        Me.AC1.Name = "AC1"
        Me.AC1.Size = New System.Drawing.Size(504, 20)
        Me.AC1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AC1.TabIndex = 557
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'kWhTimer
        '
        Me.kWhTimer.Interval = 10000
        '
        'frmPR53_11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1006, 231)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TotalCost)
        Me.Controls.Add(Me.Cost4)
        Me.Controls.Add(Me.Cost3)
        Me.Controls.Add(Me.Cost2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Cost1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TotalWatts)
        Me.Controls.Add(Me.Watts4)
        Me.Controls.Add(Me.Watts3)
        Me.Controls.Add(Me.Watts2)
        Me.Controls.Add(Me.Watts1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.kWh)
        Me.Controls.Add(Me.TotalKWH)
        Me.Controls.Add(Me.KWH4)
        Me.Controls.Add(Me.KWH3)
        Me.Controls.Add(Me.KWH2)
        Me.Controls.Add(Me.KWH1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FWVersion)
        Me.Controls.Add(Me.MaxChannels)
        Me.Controls.Add(Me.MaxAmps)
        Me.Controls.Add(Me.ModelVariant)
        Me.Controls.Add(Me.ACC4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.AC4)
        Me.Controls.Add(Me.ACC3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.AC3)
        Me.Controls.Add(Me.ACC2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AC2)
        Me.Controls.Add(Me.ACC1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AC1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPR53_11"
        Me.Text = "PR53-11   4-Channel AC Current Monitoring     devices.example"
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.Price, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.SystemVolts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.RefreshRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TotalCost As System.Windows.Forms.TextBox
    Friend WithEvents Cost4 As System.Windows.Forms.TextBox
    Friend WithEvents Cost3 As System.Windows.Forms.TextBox
    Friend WithEvents Cost2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Cost1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Price As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TotalWatts As System.Windows.Forms.TextBox
    Friend WithEvents Watts4 As System.Windows.Forms.TextBox
    Friend WithEvents Watts3 As System.Windows.Forms.TextBox
    Friend WithEvents Watts2 As System.Windows.Forms.TextBox
    Friend WithEvents Watts1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents kWh As System.Windows.Forms.Label
    Friend WithEvents TotalKWH As System.Windows.Forms.TextBox
    Friend WithEvents KWH4 As System.Windows.Forms.TextBox
    Friend WithEvents KWH3 As System.Windows.Forms.TextBox
    Friend WithEvents KWH2 As System.Windows.Forms.TextBox
    Friend WithEvents KWH1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SystemVolts As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RefreshRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents FWVersion As System.Windows.Forms.TextBox
    Friend WithEvents MaxChannels As System.Windows.Forms.TextBox
    Friend WithEvents MaxAmps As System.Windows.Forms.TextBox
    Friend WithEvents ModelVariant As System.Windows.Forms.TextBox
    Friend WithEvents ACC4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AC4 As System.Windows.Forms.ProgressBar
    Friend WithEvents ACC3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AC3 As System.Windows.Forms.ProgressBar
    Friend WithEvents ACC2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AC2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ACC1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AC1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents kWhTimer As System.Windows.Forms.Timer
End Class
