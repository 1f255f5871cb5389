Partial Class Nastaveni
    Inherits System.Windows.Forms.Form

    'Poznámka: následující postup je vyžadován programem Windows Form Designer.
    'Používání editoru kódu neprovádějte. Pokud chcete provést změny, použijte editor programu Windows Form Designer.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        '
        'Label256
        '
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.Black
        Me.Label256.Location = New System.Drawing.Point(154, 19)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(70, 16)
        Me.Label256.TabIndex = 1523
        Me.Label256.Text = "Hrubý zisk"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label249.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label249.Location = New System.Drawing.Point(394, 19)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(81, 16)
        Me.Label249.TabIndex = 1527
        Me.Label249.Text = "ř. 530 k DPH"
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.Label260)
        Me.GroupBox47.Controls.Add(Me.txCK)
        Me.GroupBox47.Controls.Add(Me.txCKdph)
        Me.GroupBox47.Location = New System.Drawing.Point(9, 151)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(511, 54)
        Me.GroupBox47.TabIndex = 1530
        Me.GroupBox47.TabStop = False
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label260.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label260.Location = New System.Drawing.Point(70, 22)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(53, 16)
        Me.Label260.TabIndex = 1516
        Me.Label260.Text = "Komise"
        '
        'txCK
        '
        Me.txCK.BackColor = System.Drawing.Color.White
        Me.txCK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txCK.Location = New System.Drawing.Point(129, 20)
        Me.txCK.Name = "txCK"
        Me.txCK.ReadOnly = True
        Me.txCK.Size = New System.Drawing.Size(110, 22)
        Me.txCK.TabIndex = 14
        Me.txCK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txCKdph
        '
        Me.txCKdph.BackColor = System.Drawing.Color.White
        Me.txCKdph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txCKdph.Location = New System.Drawing.Point(245, 19)
        Me.txCKdph.Name = "txCKdph"
        Me.txCKdph.ReadOnly = True
        Me.txCKdph.Size = New System.Drawing.Size(110, 22)
        Me.txCKdph.TabIndex = 23
        Me.txCKdph.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label248.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label248.Location = New System.Drawing.Point(286, 19)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(37, 16)
        Me.Label248.TabIndex = 1526
        Me.Label248.Text = "DPH"
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.Label259)
        Me.GroupBox46.Controls.Add(Me.txCVdph)
        Me.GroupBox46.Controls.Add(Me.txCV)
        Me.GroupBox46.Location = New System.Drawing.Point(9, 91)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(511, 54)
        Me.GroupBox46.TabIndex = 1529
        Me.GroupBox46.TabStop = False
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label259.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label259.Location = New System.Drawing.Point(24, 23)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(99, 16)
        Me.Label259.TabIndex = 1515
        Me.Label259.Text = "Výkup a prodej"
        '
        'txCVdph
        '
        Me.txCVdph.BackColor = System.Drawing.Color.White
        Me.txCVdph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txCVdph.Location = New System.Drawing.Point(245, 20)
        Me.txCVdph.Name = "txCVdph"
        Me.txCVdph.ReadOnly = True
        Me.txCVdph.Size = New System.Drawing.Size(110, 22)
        Me.txCVdph.TabIndex = 21
        Me.txCVdph.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txCV
        '
        Me.txCV.BackColor = System.Drawing.Color.White
        Me.txCV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txCV.Location = New System.Drawing.Point(129, 20)
        Me.txCV.Name = "txCV"
        Me.txCV.ReadOnly = True
        Me.txCV.Size = New System.Drawing.Size(110, 22)
        Me.txCV.TabIndex = 12
        Me.txCV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.Label258)
        Me.GroupBox45.Controls.Add(Me.txCZdph)
        Me.GroupBox45.Controls.Add(Me.txCZ)
        Me.GroupBox45.Location = New System.Drawing.Point(9, 31)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(511, 54)
        Me.GroupBox45.TabIndex = 1525
        Me.GroupBox45.TabStop = False
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label258.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label258.Location = New System.Drawing.Point(47, 23)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(76, 16)
        Me.Label258.TabIndex = 1514
        Me.Label258.Text = "Zastavárna"
        '
        'txCZdph
        '
        Me.txCZdph.BackColor = System.Drawing.Color.White
        Me.txCZdph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txCZdph.Location = New System.Drawing.Point(373, 20)
        Me.txCZdph.Name = "txCZdph"
        Me.txCZdph.ReadOnly = True
        Me.txCZdph.Size = New System.Drawing.Size(110, 22)
        Me.txCZdph.TabIndex = 19
        Me.txCZdph.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txCZ
        '
        Me.txCZ.BackColor = System.Drawing.Color.White
        Me.txCZ.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txCZ.Location = New System.Drawing.Point(129, 20)
        Me.txCZ.Name = "txCZ"
        Me.txCZ.ReadOnly = True
        Me.txCZ.Size = New System.Drawing.Size(110, 22)
        Me.txCZ.TabIndex = 10
        Me.txCZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.txCn)
        Me.TabPage14.Controls.Add(Me.Label137)
        Me.TabPage14.Controls.Add(Me.GroupBox36)
        Me.TabPage14.Controls.Add(Me.Label139)
        Me.TabPage14.Controls.Add(Me.Label140)
        Me.TabPage14.Controls.Add(Me.GroupBox37)
        Me.TabPage14.Controls.Add(Me.GroupBox38)
        Me.TabPage14.Controls.Add(Me.GroupBox39)
        Me.TabPage14.Location = New System.Drawing.Point(4, 25)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(526, 328)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "Zisk neplátci DPH"
        '
        'txCn
        '
        Me.txCn.BackColor = System.Drawing.Color.White
        Me.txCn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txCn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txCn.Location = New System.Drawing.Point(138, 280)
        Me.txCn.Name = "txCn"
        Me.txCn.ReadOnly = True
        Me.txCn.Size = New System.Drawing.Size(110, 22)
        Me.txCn.TabIndex = 1542
        Me.txCn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label137.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label137.Location = New System.Drawing.Point(39, 279)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(93, 24)
        Me.Label137.TabIndex = 1545
        Me.Label137.Text = "CELKEM"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label138)
        Me.GroupBox36.Controls.Add(Me.txCMn)
        Me.GroupBox36.Location = New System.Drawing.Point(9, 211)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(511, 54)
        Me.GroupBox36.TabIndex = 1551
        Me.GroupBox36.TabStop = False
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label138.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label138.Location = New System.Drawing.Point(39, 23)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(84, 16)
        Me.Label138.TabIndex = 1517
        Me.Label138.Text = "Maloobchod"
        '
        'txCMn
        '
        Me.txCMn.BackColor = System.Drawing.Color.White
        Me.txCMn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txCMn.Location = New System.Drawing.Point(129, 20)
        Me.txCMn.Name = "txCMn"
        Me.txCMn.ReadOnly = True
        Me.txCMn.Size = New System.Drawing.Size(110, 22)
        Me.txCMn.TabIndex = 16
        Me.txCMn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label139.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label139.Location = New System.Drawing.Point(154, 19)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(70, 16)
        Me.Label139.TabIndex = 1544
        Me.Label139.Text = "Hrubý zisk"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label140.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label140.Location = New System.Drawing.Point(394, 19)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(81, 16)
        Me.Label140.TabIndex = 1548
        Me.Label140.Text = "ř. 530 k DPH"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Label141)
        Me.GroupBox37.Controls.Add(Me.txCKn)
        Me.GroupBox37.Location = New System.Drawing.Point(9, 151)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(511, 54)
        Me.GroupBox37.TabIndex = 1550
        Me.GroupBox37.TabStop = False
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label141.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label141.Location = New System.Drawing.Point(70, 22)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(53, 16)
        Me.Label141.TabIndex = 1516
        Me.Label141.Text = "Komise"
        '
        'txCKn
        '
        Me.txCKn.BackColor = System.Drawing.Color.White
        Me.txCKn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txCKn.Location = New System.Drawing.Point(129, 20)
        Me.txCKn.Name = "txCKn"
        Me.txCKn.ReadOnly = True
        Me.txCKn.Size = New System.Drawing.Size(110, 22)
        Me.txCKn.TabIndex = 14
        Me.txCKn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Label143)
        Me.GroupBox38.Controls.Add(Me.txCVn)
        Me.GroupBox38.Location = New System.Drawing.Point(9, 91)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(511, 54)
        Me.GroupBox38.TabIndex = 1549
        Me.GroupBox38.TabStop = False
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label143.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label143.Location = New System.Drawing.Point(24, 23)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(99, 16)
        Me.Label143.TabIndex = 1515
        Me.Label143.Text = "Výkup a prodej"
        '
        'txCVn
        '
        Me.txCVn.BackColor = System.Drawing.Color.White
        Me.txCVn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txCVn.Location = New System.Drawing.Point(129, 20)
        Me.txCVn.Name = "txCVn"
        Me.txCVn.ReadOnly = True
        Me.txCVn.Size = New System.Drawing.Size(110, 22)
        Me.txCVn.TabIndex = 12
        Me.txCVn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Label146)
        Me.GroupBox39.Controls.Add(Me.txCZdphn)
        Me.GroupBox39.Controls.Add(Me.txCZn)
        Me.GroupBox39.Location = New System.Drawing.Point(9, 31)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(511, 54)
        Me.GroupBox39.TabIndex = 1546
        Me.GroupBox39.TabStop = False
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label146.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label146.Location = New System.Drawing.Point(47, 23)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(76, 16)
        Me.Label146.TabIndex = 1514
        Me.Label146.Text = "Zastavárna"
        '
        'txCZdphn
        '
        Me.txCZdphn.BackColor = System.Drawing.Color.White
        Me.txCZdphn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txCZdphn.Location = New System.Drawing.Point(373, 20)
        Me.txCZdphn.Name = "txCZdphn"
        Me.txCZdphn.ReadOnly = True
        Me.txCZdphn.Size = New System.Drawing.Size(110, 22)
        Me.txCZdphn.TabIndex = 19
        Me.txCZdphn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txCZn
        '
        Me.txCZn.BackColor = System.Drawing.Color.White
        Me.txCZn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txCZn.Location = New System.Drawing.Point(129, 20)
        Me.txCZn.Name = "txCZn"
        Me.txCZn.ReadOnly = True
        Me.txCZn.Size = New System.Drawing.Size(110, 22)
        Me.txCZn.TabIndex = 10
        Me.txCZn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Panel129)
        Me.TabPage8.Controls.Add(Me.TextBox342)
        Me.TabPage8.Controls.Add(Me.TextBox331)
        Me.TabPage8.Controls.Add(Me.TextBox330)
        Me.TabPage8.Controls.Add(Me.TextBox329)
        Me.TabPage8.Controls.Add(Me.TextBox328)
        Me.TabPage8.Controls.Add(Me.TextBox327)
        Me.TabPage8.Controls.Add(Me.TextBox326)
        Me.TabPage8.Controls.Add(Me.TextBox333)
        Me.TabPage8.Controls.Add(Me.TextBox332)
        Me.TabPage8.Controls.Add(Me.TextBox352)
        Me.TabPage8.Controls.Add(Me.TextBox356)
        Me.TabPage8.Controls.Add(Me.TextBox354)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(784, 537)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "DRAHÉ KOVY"
        '
        'Panel129
        '
        Me.Panel129.Controls.Add(Me.StatusStrip1)
        Me.Panel129.Controls.Add(Me.GroupBox56)
        Me.Panel129.Controls.Add(Me.GroupBox55)
        Me.Panel129.Controls.Add(Me.GroupBox54)
        Me.Panel129.Controls.Add(Me.GroupBox53)
        Me.Panel129.Controls.Add(Me.GroupBox52)
        Me.Panel129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel129.Location = New System.Drawing.Point(0, 0)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(784, 537)
        Me.Panel129.TabIndex = 0
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.resultLabel, Me.ProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 515)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.TabIndex = 1275
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'resultLabel
        '
        Me.resultLabel.Name = "resultLabel"
        Me.resultLabel.Size = New System.Drawing.Size(72, 17)
        Me.resultLabel.Text = "Průběh akce"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.MarqueeAnimationSpeed = 5
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(600, 16)
        Me.ProgressBar1.Step = 1
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.Label335)
        Me.GroupBox56.Controls.Add(Me.Label332)
        Me.GroupBox56.Controls.Add(Me.Label334)
        Me.GroupBox56.Controls.Add(Me.DoZ)
        Me.GroupBox56.Controls.Add(Me.Label333)
        Me.GroupBox56.Controls.Add(Me.OdZ)
        Me.GroupBox56.Controls.Add(Me.Button2)
        Me.GroupBox56.Controls.Add(Me.Button3)
        Me.GroupBox56.Controls.Add(Me.StavZlata)
        Me.GroupBox56.Controls.Add(Me.UctovalZ)
        Me.GroupBox56.Location = New System.Drawing.Point(6, 446)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(770, 72)
        Me.GroupBox56.TabIndex = 1415
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "Filtr"
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label335.Location = New System.Drawing.Point(674, 22)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(56, 16)
        Me.Label335.TabIndex = 1407
        Me.Label335.Text = "Do data"
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label332.Location = New System.Drawing.Point(183, 23)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(35, 16)
        Me.Label332.TabIndex = 1404
        Me.Label332.Text = "Stav"
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label334.Location = New System.Drawing.Point(520, 23)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(56, 16)
        Me.Label334.TabIndex = 1406
        Me.Label334.Text = "Od data"
        '
        'DoZ
        '
        Me.DoZ.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DoZ.CalendarForeColor = System.Drawing.Color.White
        Me.DoZ.CalendarMonthBackground = System.Drawing.Color.Black
        Me.DoZ.CalendarTitleBackColor = System.Drawing.Color.Maroon
        Me.DoZ.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.DoZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DoZ.Location = New System.Drawing.Point(606, 41)
        Me.DoZ.Name = "DoZ"
        Me.DoZ.Size = New System.Drawing.Size(131, 21)
        Me.DoZ.TabIndex = 1281
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label333.Location = New System.Drawing.Point(362, 23)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(54, 16)
        Me.Label333.TabIndex = 1405
        Me.Label333.Text = "Účtoval"
        '
        'OdZ
        '
        Me.OdZ.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OdZ.CalendarForeColor = System.Drawing.Color.White
        Me.OdZ.CalendarMonthBackground = System.Drawing.Color.Black
        Me.OdZ.CalendarTitleBackColor = System.Drawing.Color.Maroon
        Me.OdZ.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.OdZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OdZ.Location = New System.Drawing.Point(450, 42)
        Me.OdZ.Name = "OdZ"
        Me.OdZ.Size = New System.Drawing.Size(133, 21)
        Me.OdZ.TabIndex = 1282
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(248, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 22)
        Me.Button2.TabIndex = 1325
        Me.Button2.Text = "Vymazat filtr"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button3.Location = New System.Drawing.Point(47, 20)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 22)
        Me.Button3.TabIndex = 1326
        Me.Button3.Text = "Vymazat filtr"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'StavZlata
        '
        Me.StavZlata.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.StavZlata.FormattingEnabled = True
        Me.StavZlata.Items.AddRange(New Object() {"Aktivní", "Aktivní prodloužené", "Aktivní bez poplatku", "Ukončené", "Ukončené prodloužené", "Ukončené bez poplatku", "Propadlé", "Převedené do VaP", "Skladem", "Skladem ze zastavárny", "Prodáno", "Prodáno ze zastavárny", "V reklamační lhůtě", "V reklamační lhůtě ze zastavárny", "Vrácení zástavy majiteli", "Zrušeno", "Zrušeno ze zastavárny", "Vrácení zboží"})
        Me.StavZlata.Location = New System.Drawing.Point(47, 42)
        Me.StavZlata.Name = "StavZlata"
        Me.StavZlata.Size = New System.Drawing.Size(175, 21)
        Me.StavZlata.TabIndex = 1324
        '
        'UctovalZ
        '
        Me.UctovalZ.DataSource = Me.OpravneniBindingSource
        Me.UctovalZ.DisplayMember = "Jmeno"
        Me.UctovalZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UctovalZ.FormattingEnabled = True
        Me.UctovalZ.Location = New System.Drawing.Point(248, 42)
        Me.UctovalZ.Name = "UctovalZ"
        Me.UctovalZ.Size = New System.Drawing.Size(175, 21)
        Me.UctovalZ.TabIndex = 1323
        Me.UctovalZ.ValueMember = "Jmeno"
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.Label316)
        Me.GroupBox55.Controls.Add(Me.Label317)
        Me.GroupBox55.Controls.Add(Me.Label318)
        Me.GroupBox55.Controls.Add(Me.Label320)
        Me.GroupBox55.Controls.Add(Me.Label321)
        Me.GroupBox55.Controls.Add(Me.Label322)
        Me.GroupBox55.Controls.Add(Me.tZ3)
        Me.GroupBox55.Controls.Add(Me.Label324)
        Me.GroupBox55.Controls.Add(Me.tSS3)
        Me.GroupBox55.Controls.Add(Me.Label325)
        Me.GroupBox55.Controls.Add(Me.tSS2)
        Me.GroupBox55.Controls.Add(Me.tS3)
        Me.GroupBox55.Controls.Add(Me.tSS1)
        Me.GroupBox55.Controls.Add(Me.Label326)
        Me.GroupBox55.Controls.Add(Me.tZZ3)
        Me.GroupBox55.Controls.Add(Me.tZ2)
        Me.GroupBox55.Controls.Add(Me.tS2)
        Me.GroupBox55.Controls.Add(Me.tS1)
        Me.GroupBox55.Controls.Add(Me.tZ1)
        Me.GroupBox55.Controls.Add(Me.Label328)
        Me.GroupBox55.Controls.Add(Me.Label329)
        Me.GroupBox55.Controls.Add(Me.tZZ2)
        Me.GroupBox55.Controls.Add(Me.Label330)
        Me.GroupBox55.Controls.Add(Me.tZZ1)
        Me.GroupBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox55.Location = New System.Drawing.Point(37, 339)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(702, 100)
        Me.GroupBox55.TabIndex = 1414
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "Celkem"
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label316.Location = New System.Drawing.Point(552, 73)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(37, 13)
        Me.Label316.TabIndex = 1400
        Me.Label316.Text = "Prodej"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label317.Location = New System.Drawing.Point(528, 47)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(61, 13)
        Me.Label317.TabIndex = 1399
        Me.Label317.Text = "Vykoupeno"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label318.Location = New System.Drawing.Point(550, 21)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(38, 13)
        Me.Label318.TabIndex = 1398
        Me.Label318.Text = "Gramů"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label320.Location = New System.Drawing.Point(381, 73)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(37, 13)
        Me.Label320.TabIndex = 1396
        Me.Label320.Text = "Prodej"
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label321.Location = New System.Drawing.Point(357, 47)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(61, 13)
        Me.Label321.TabIndex = 1395
        Me.Label321.Text = "Vykoupeno"
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label322.Location = New System.Drawing.Point(380, 21)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(38, 13)
        Me.Label322.TabIndex = 1394
        Me.Label322.Text = "Gramů"
        '
        'tZ3
        '
        Me.tZ3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tZ3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tZ3.Location = New System.Drawing.Point(96, 70)
        Me.tZ3.Name = "tZ3"
        Me.tZ3.ReadOnly = True
        Me.tZ3.Size = New System.Drawing.Size(69, 20)
        Me.tZ3.TabIndex = 1314
        Me.tZ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label324.Location = New System.Drawing.Point(214, 73)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(37, 13)
        Me.Label324.TabIndex = 1392
        Me.Label324.Text = "Prodej"
        '
        'tSS3
        '
        Me.tSS3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tSS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tSS3.Location = New System.Drawing.Point(595, 70)
        Me.tSS3.Name = "tSS3"
        Me.tSS3.ReadOnly = True
        Me.tSS3.Size = New System.Drawing.Size(69, 20)
        Me.tSS3.TabIndex = 1320
        Me.tSS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label325.Location = New System.Drawing.Point(190, 47)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(61, 13)
        Me.Label325.TabIndex = 1391
        Me.Label325.Text = "Vykoupeno"
        '
        'tSS2
        '
        Me.tSS2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tSS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tSS2.Location = New System.Drawing.Point(595, 44)
        Me.tSS2.Name = "tSS2"
        Me.tSS2.ReadOnly = True
        Me.tSS2.Size = New System.Drawing.Size(69, 20)
        Me.tSS2.TabIndex = 48
        Me.tSS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tS3
        '
        Me.tS3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tS3.Location = New System.Drawing.Point(424, 70)
        Me.tS3.Name = "tS3"
        Me.tS3.ReadOnly = True
        Me.tS3.Size = New System.Drawing.Size(69, 20)
        Me.tS3.TabIndex = 1318
        Me.tS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tSS1
        '
        Me.tSS1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tSS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tSS1.Location = New System.Drawing.Point(594, 18)
        Me.tSS1.Name = "tSS1"
        Me.tSS1.ReadOnly = True
        Me.tSS1.Size = New System.Drawing.Size(69, 20)
        Me.tSS1.TabIndex = 47
        Me.tSS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label326.Location = New System.Drawing.Point(215, 21)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(38, 13)
        Me.Label326.TabIndex = 1390
        Me.Label326.Text = "Gramů"
        '
        'tZZ3
        '
        Me.tZZ3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tZZ3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tZZ3.Location = New System.Drawing.Point(257, 70)
        Me.tZZ3.Name = "tZZ3"
        Me.tZZ3.ReadOnly = True
        Me.tZZ3.Size = New System.Drawing.Size(69, 20)
        Me.tZZ3.TabIndex = 1316
        Me.tZZ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tZ2
        '
        Me.tZ2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tZ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tZ2.Location = New System.Drawing.Point(96, 44)
        Me.tZ2.Name = "tZ2"
        Me.tZ2.ReadOnly = True
        Me.tZ2.Size = New System.Drawing.Size(69, 20)
        Me.tZ2.TabIndex = 42
        Me.tZ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tS2
        '
        Me.tS2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tS2.Location = New System.Drawing.Point(424, 44)
        Me.tS2.Name = "tS2"
        Me.tS2.ReadOnly = True
        Me.tS2.Size = New System.Drawing.Size(69, 20)
        Me.tS2.TabIndex = 46
        Me.tS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tS1
        '
        Me.tS1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tS1.Location = New System.Drawing.Point(424, 18)
        Me.tS1.Name = "tS1"
        Me.tS1.ReadOnly = True
        Me.tS1.Size = New System.Drawing.Size(69, 20)
        Me.tS1.TabIndex = 45
        Me.tS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tZ1
        '
        Me.tZ1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tZ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tZ1.Location = New System.Drawing.Point(96, 18)
        Me.tZ1.Name = "tZ1"
        Me.tZ1.ReadOnly = True
        Me.tZ1.Size = New System.Drawing.Size(69, 20)
        Me.tZ1.TabIndex = 41
        Me.tZ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label328.Location = New System.Drawing.Point(53, 73)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(37, 13)
        Me.Label328.TabIndex = 1388
        Me.Label328.Text = "Prodej"
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label329.Location = New System.Drawing.Point(29, 47)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(61, 13)
        Me.Label329.TabIndex = 1386
        Me.Label329.Text = "Vykoupeno"
        '
        'tZZ2
        '
        Me.tZZ2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tZZ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tZZ2.Location = New System.Drawing.Point(257, 44)
        Me.tZZ2.Name = "tZZ2"
        Me.tZZ2.ReadOnly = True
        Me.tZZ2.Size = New System.Drawing.Size(69, 20)
        Me.tZZ2.TabIndex = 44
        Me.tZZ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label330.Location = New System.Drawing.Point(52, 21)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(38, 13)
        Me.Label330.TabIndex = 1385
        Me.Label330.Text = "Gramů"
        '
        'tZZ1
        '
        Me.tZZ1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tZZ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tZZ1.Location = New System.Drawing.Point(257, 18)
        Me.tZZ1.Name = "tZZ1"
        Me.tZZ1.ReadOnly = True
        Me.tZZ1.Size = New System.Drawing.Size(69, 20)
        Me.tZZ1.TabIndex = 43
        Me.tZZ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.Label299)
        Me.GroupBox54.Controls.Add(Me.Label300)
        Me.GroupBox54.Controls.Add(Me.Label301)
        Me.GroupBox54.Controls.Add(Me.Label303)
        Me.GroupBox54.Controls.Add(Me.Label304)
        Me.GroupBox54.Controls.Add(Me.Label305)
        Me.GroupBox54.Controls.Add(Me.Label307)
        Me.GroupBox54.Controls.Add(Me.Label308)
        Me.GroupBox54.Controls.Add(Me.Label309)
        Me.GroupBox54.Controls.Add(Me.Label311)
        Me.GroupBox54.Controls.Add(Me.Label312)
        Me.GroupBox54.Controls.Add(Me.Label313)
        Me.GroupBox54.Controls.Add(Me.TextBox358)
        Me.GroupBox54.Controls.Add(Me.TextBox364)
        Me.GroupBox54.Controls.Add(Me.TextBox293)
        Me.GroupBox54.Controls.Add(Me.TextBox370)
        Me.GroupBox54.Controls.Add(Me.TextBox292)
        Me.GroupBox54.Controls.Add(Me.TextBox376)
        Me.GroupBox54.Controls.Add(Me.TextBox295)
        Me.GroupBox54.Controls.Add(Me.TextBox294)
        Me.GroupBox54.Controls.Add(Me.TextBox305)
        Me.GroupBox54.Controls.Add(Me.TextBox303)
        Me.GroupBox54.Controls.Add(Me.TextBox317)
        Me.GroupBox54.Controls.Add(Me.TextBox312)
        Me.GroupBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox54.Location = New System.Drawing.Point(37, 233)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(702, 100)
        Me.GroupBox54.TabIndex = 1413
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Komise"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label299.Location = New System.Drawing.Point(552, 73)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(37, 13)
        Me.Label299.TabIndex = 1400
        Me.Label299.Text = "Prodej"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label300.Location = New System.Drawing.Point(528, 47)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(61, 13)
        Me.Label300.TabIndex = 1399
        Me.Label300.Text = "Vykoupeno"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label301.Location = New System.Drawing.Point(550, 21)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(38, 13)
        Me.Label301.TabIndex = 1398
        Me.Label301.Text = "Gramů"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label303.Location = New System.Drawing.Point(381, 73)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(37, 13)
        Me.Label303.TabIndex = 1396
        Me.Label303.Text = "Prodej"
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label304.Location = New System.Drawing.Point(357, 45)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(61, 13)
        Me.Label304.TabIndex = 1395
        Me.Label304.Text = "Vykoupeno"
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label305.Location = New System.Drawing.Point(379, 21)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(38, 13)
        Me.Label305.TabIndex = 1394
        Me.Label305.Text = "Gramů"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label307.Location = New System.Drawing.Point(215, 73)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(37, 13)
        Me.Label307.TabIndex = 1392
        Me.Label307.Text = "Prodej"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label308.Location = New System.Drawing.Point(190, 46)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(61, 13)
        Me.Label308.TabIndex = 1391
        Me.Label308.Text = "Vykoupeno"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label309.Location = New System.Drawing.Point(213, 21)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(38, 13)
        Me.Label309.TabIndex = 1390
        Me.Label309.Text = "Gramů"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label311.Location = New System.Drawing.Point(53, 73)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(37, 13)
        Me.Label311.TabIndex = 1388
        Me.Label311.Text = "Prodej"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label312.Location = New System.Drawing.Point(29, 47)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(61, 13)
        Me.Label312.TabIndex = 1386
        Me.Label312.Text = "Vykoupeno"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label313.Location = New System.Drawing.Point(52, 21)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(38, 13)
        Me.Label313.TabIndex = 1385
        Me.Label313.Text = "Gramů"
        '
        'TextBox358
        '
        Me.TextBox358.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KomiseKovy3BindingSource, "ProdejKomise3", True))
        Me.TextBox358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox358.Location = New System.Drawing.Point(595, 70)
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.ReadOnly = True
        Me.TextBox358.Size = New System.Drawing.Size(69, 20)
        Me.TextBox358.TabIndex = 1306
        Me.TextBox358.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KomiseKovy3BindingSource
        '
        Me.KomiseKovy3BindingSource.DataMember = "KomiseKovy3"
        Me.KomiseKovy3BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'TextBox364
        '
        Me.TextBox364.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KomiseKovy2BindingSource, "ProdejKomise3", True))
        Me.TextBox364.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox364.Location = New System.Drawing.Point(424, 70)
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.ReadOnly = True
        Me.TextBox364.Size = New System.Drawing.Size(69, 20)
        Me.TextBox364.TabIndex = 1300
        Me.TextBox364.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KomiseKovy2BindingSource
        '
        Me.KomiseKovy2BindingSource.DataMember = "KomiseKovy2"
        Me.KomiseKovy2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'TextBox293
        '
        Me.TextBox293.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KomiseKovyBindingSource, "GramuKomise1", True))
        Me.TextBox293.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox293.Location = New System.Drawing.Point(96, 18)
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.ReadOnly = True
        Me.TextBox293.Size = New System.Drawing.Size(69, 20)
        Me.TextBox293.TabIndex = 15
        Me.TextBox293.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KomiseKovyBindingSource
        '
        Me.KomiseKovyBindingSource.DataMember = "KomiseKovy"
        Me.KomiseKovyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'TextBox370
        '
        Me.TextBox370.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KomiseKovy1BindingSource, "ProdejKomise3", True))
        Me.TextBox370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox370.Location = New System.Drawing.Point(257, 70)
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.ReadOnly = True
        Me.TextBox370.Size = New System.Drawing.Size(69, 20)
        Me.TextBox370.TabIndex = 1294
        Me.TextBox370.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KomiseKovy1BindingSource
        '
        Me.KomiseKovy1BindingSource.DataMember = "KomiseKovy1"
        Me.KomiseKovy1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
    End Sub

End Class
