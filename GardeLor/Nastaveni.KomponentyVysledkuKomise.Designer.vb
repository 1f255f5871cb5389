Partial Class Nastaveni
    Inherits System.Windows.Forms.Form

    'Poznámka: Následující procedura je vyžadována aplikací Windows Form Designer
    'Možná ji lze upravit pomocí aplikace Windows Form Designer.  
    'Neupravovat v editoru zdrojového kódu.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(120, 20)
        Me.TextBox47.TabIndex = 1434
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label92
        '
        Me.Label92.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label92.Location = New System.Drawing.Point(-425, 80)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(46, 13)
        Me.Label92.TabIndex = 1435
        Me.Label92.Text = "Zrušeno"
        '
        'txZiskSDPHnVaP
        '
        Me.txZiskSDPHnVaP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txZiskSDPHnVaP.BackColor = System.Drawing.Color.White
        Me.txZiskSDPHnVaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txZiskSDPHnVaP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txZiskSDPHnVaP.Location = New System.Drawing.Point(93, 28)
        Me.txZiskSDPHnVaP.Name = "txZiskSDPHnVaP"
        Me.txZiskSDPHnVaP.ReadOnly = True
        Me.txZiskSDPHnVaP.Size = New System.Drawing.Size(110, 20)
        Me.txZiskSDPHnVaP.TabIndex = 1425
        Me.txZiskSDPHnVaP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label96
        '
        Me.Label96.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label96.Location = New System.Drawing.Point(31, 31)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(56, 13)
        Me.Label96.TabIndex = 1427
        Me.Label96.Text = "Hrubý zisk"
        '
        'TabPage20
        '
        Me.TabPage20.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage20.Controls.Add(Me.GroupBox22)
        Me.TabPage20.Controls.Add(Me.GroupBox23)
        Me.TabPage20.Controls.Add(Me.GroupBox27)
        Me.TabPage20.Controls.Add(Me.GroupBox30)
        Me.TabPage20.Controls.Add(Me.TextBox38)
        Me.TabPage20.Controls.Add(Me.GroupBox11)
        Me.TabPage20.Controls.Add(Me.ProgressBar4)
        Me.TabPage20.Controls.Add(Me.Label188)
        Me.TabPage20.Controls.Add(Me.Label167)
        Me.TabPage20.Controls.Add(Me.Label168)
        Me.TabPage20.Controls.Add(Me.Label169)
        Me.TabPage20.Controls.Add(Me.Label170)
        Me.TabPage20.Controls.Add(Me.Label171)
        Me.TabPage20.Controls.Add(Me.Label172)
        Me.TabPage20.Controls.Add(Me.Label173)
        Me.TabPage20.Controls.Add(Me.Label174)
        Me.TabPage20.Controls.Add(Me.Label175)
        Me.TabPage20.Controls.Add(Me.Label176)
        Me.TabPage20.Controls.Add(Me.Panel70)
        Me.TabPage20.Controls.Add(Me.Label187)
        Me.TabPage20.Controls.Add(Me.Panel69)
        Me.TabPage20.Controls.Add(Me.Panel68)
        Me.TabPage20.Controls.Add(Me.Panel67)
        Me.TabPage20.Controls.Add(Me.Panel66)
        Me.TabPage20.Controls.Add(Me.Panel65)
        Me.TabPage20.Controls.Add(Me.Panel64)
        Me.TabPage20.Controls.Add(Me.Panel47)
        Me.TabPage20.Controls.Add(Me.Panel48)
        Me.TabPage20.Controls.Add(Me.Panel63)
        Me.TabPage20.Controls.Add(Me.Panel49)
        Me.TabPage20.Controls.Add(Me.Panel180)
        Me.TabPage20.Controls.Add(Me.Panel179)
        Me.TabPage20.Controls.Add(Me.Panel178)
        Me.TabPage20.Controls.Add(Me.Panel177)
        Me.TabPage20.Controls.Add(Me.Panel176)
        Me.TabPage20.Controls.Add(Me.Panel175)
        Me.TabPage20.Controls.Add(Me.Panel174)
        Me.TabPage20.Controls.Add(Me.Panel173)
        Me.TabPage20.Controls.Add(Me.Panel172)
        Me.TabPage20.Controls.Add(Me.Panel169)
        Me.TabPage20.Controls.Add(Me.Panel168)
        Me.TabPage20.Controls.Add(Me.Panel167)
        Me.TabPage20.Location = New System.Drawing.Point(4, 28)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(776, 505)
        Me.TabPage20.TabIndex = 2
        Me.TabPage20.Text = "Komise"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label71)
        Me.GroupBox22.Controls.Add(Me.txZrusenoK)
        Me.GroupBox22.Controls.Add(Me.Label72)
        Me.GroupBox22.Controls.Add(Me.Label90)
        Me.GroupBox22.Controls.Add(Me.txProdanoK)
        Me.GroupBox22.Controls.Add(Me.Label91)
        Me.GroupBox22.Controls.Add(Me.txVykoupenoK)
        Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(43, 200)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(230, 139)
        Me.GroupBox22.TabIndex = 1470
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Celkem"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label71.Location = New System.Drawing.Point(51, 80)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(46, 13)
        Me.Label71.TabIndex = 1437
        Me.Label71.Text = "Zrušeno"
        '
        'txZrusenoK
        '
        Me.txZrusenoK.BackColor = System.Drawing.Color.White
        Me.txZrusenoK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txZrusenoK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txZrusenoK.Location = New System.Drawing.Point(103, 77)
        Me.txZrusenoK.Name = "txZrusenoK"
        Me.txZrusenoK.ReadOnly = True
        Me.txZrusenoK.Size = New System.Drawing.Size(110, 20)
        Me.txZrusenoK.TabIndex = 1436
        Me.txZrusenoK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label72.Location = New System.Drawing.Point(-418, 80)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(46, 13)
        Me.Label72.TabIndex = 1435
        Me.Label72.Text = "Zrušeno"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label90.Location = New System.Drawing.Point(50, 54)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(47, 13)
        Me.Label90.TabIndex = 1433
        Me.Label90.Text = "Prodáno"
        '
        'txProdanoK
        '
        Me.txProdanoK.BackColor = System.Drawing.Color.White
        Me.txProdanoK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txProdanoK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txProdanoK.Location = New System.Drawing.Point(103, 51)
        Me.txProdanoK.Name = "txProdanoK"
        Me.txProdanoK.ReadOnly = True
        Me.txProdanoK.Size = New System.Drawing.Size(110, 20)
        Me.txProdanoK.TabIndex = 1432
        Me.txProdanoK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label91.Location = New System.Drawing.Point(36, 28)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(61, 13)
        Me.Label91.TabIndex = 1429
        Me.Label91.Text = "Vykoupeno"
        '
        'txVykoupenoK
        '
        Me.txVykoupenoK.BackColor = System.Drawing.Color.White
        Me.txVykoupenoK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txVykoupenoK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txVykoupenoK.Location = New System.Drawing.Point(103, 25)
        Me.txVykoupenoK.Name = "txVykoupenoK"
        Me.txVykoupenoK.ReadOnly = True
        Me.txVykoupenoK.Size = New System.Drawing.Size(110, 20)
        Me.txVykoupenoK.TabIndex = 1428
        Me.txVykoupenoK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.TextBox44)
        Me.GroupBox23.Controls.Add(Me.Label97)
        Me.GroupBox23.Controls.Add(Me.Label98)
        Me.GroupBox23.Controls.Add(Me.txMarzeBezDPHK)
        Me.GroupBox23.Controls.Add(Me.txMarzeDPHK)
        Me.GroupBox23.Controls.Add(Me.Label103)
        Me.GroupBox23.Controls.Add(Me.txMarzeSDPHK)
        Me.GroupBox23.Controls.Add(Me.Label119)
        Me.GroupBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox23.Location = New System.Drawing.Point(279, 201)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(223, 138)
        Me.GroupBox23.TabIndex = 1471
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Marže"
        '
        'TextBox44
        '
        Me.TextBox44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox44.BackColor = System.Drawing.Color.White
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox44.Location = New System.Drawing.Point(-373, 77)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(120, 20)
        Me.TextBox44.TabIndex = 1434
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label97
        '
        Me.Label97.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label97.Location = New System.Drawing.Point(7, 28)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(82, 13)
        Me.Label97.TabIndex = 1443
        Me.Label97.Text = "Marže bez DPH"
        '
        'Label98
        '
        Me.Label98.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label98.Location = New System.Drawing.Point(-425, 80)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(46, 13)
        Me.Label98.TabIndex = 1435
        Me.Label98.Text = "Zrušeno"
        '
        'txMarzeBezDPHK
        '
        Me.txMarzeBezDPHK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txMarzeBezDPHK.BackColor = System.Drawing.Color.White
        Me.txMarzeBezDPHK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txMarzeBezDPHK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txMarzeBezDPHK.Location = New System.Drawing.Point(95, 25)
        Me.txMarzeBezDPHK.Name = "txMarzeBezDPHK"
        Me.txMarzeBezDPHK.ReadOnly = True
        Me.txMarzeBezDPHK.Size = New System.Drawing.Size(110, 20)
        Me.txMarzeBezDPHK.TabIndex = 1442
        Me.txMarzeBezDPHK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txMarzeDPHK
        '
        Me.txMarzeDPHK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txMarzeDPHK.BackColor = System.Drawing.Color.White
        Me.txMarzeDPHK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txMarzeDPHK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txMarzeDPHK.Location = New System.Drawing.Point(95, 51)
        Me.txMarzeDPHK.Name = "txMarzeDPHK"
        Me.txMarzeDPHK.ReadOnly = True
        Me.txMarzeDPHK.Size = New System.Drawing.Size(110, 20)
        Me.txMarzeDPHK.TabIndex = 1424
        Me.txMarzeDPHK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label103
        '
        Me.Label103.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label103.Location = New System.Drawing.Point(20, 54)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(69, 13)
        Me.Label103.TabIndex = 1426
        Me.Label103.Text = "DPH z marže"
        '
        'txMarzeSDPHK
        '
        Me.txMarzeSDPHK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txMarzeSDPHK.BackColor = System.Drawing.Color.White
        Me.txMarzeSDPHK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txMarzeSDPHK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txMarzeSDPHK.Location = New System.Drawing.Point(95, 77)
        Me.txMarzeSDPHK.Name = "txMarzeSDPHK"
        Me.txMarzeSDPHK.ReadOnly = True
        Me.txMarzeSDPHK.Size = New System.Drawing.Size(110, 20)
        Me.txMarzeSDPHK.TabIndex = 1424
        Me.txMarzeSDPHK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label119
        '
        Me.Label119.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label119.Location = New System.Drawing.Point(20, 80)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(70, 13)
        Me.Label119.TabIndex = 1426
        Me.Label119.Text = "Marže s DPH"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.TextBox45)
        Me.GroupBox27.Controls.Add(Me.Label120)
        Me.GroupBox27.Controls.Add(Me.txZiskSDPHK)
        Me.GroupBox27.Controls.Add(Me.Label121)
        Me.GroupBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox27.Location = New System.Drawing.Point(508, 273)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(223, 66)
        Me.GroupBox27.TabIndex = 1473
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Hrubý zisk - PLÁTCE DPH"
        '
        'TextBox45
        '
        Me.TextBox45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox45.BackColor = System.Drawing.Color.White
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox45.Location = New System.Drawing.Point(-373, 77)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(120, 20)
        Me.TextBox45.TabIndex = 1434
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label120
        '
        Me.Label120.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label120.Location = New System.Drawing.Point(-425, 80)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(46, 13)
        Me.Label120.TabIndex = 1435
        Me.Label120.Text = "Zrušeno"
        '
        'txZiskSDPHK
        '
        Me.txZiskSDPHK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txZiskSDPHK.BackColor = System.Drawing.Color.White
        Me.txZiskSDPHK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txZiskSDPHK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txZiskSDPHK.Location = New System.Drawing.Point(94, 29)
        Me.txZiskSDPHK.Name = "txZiskSDPHK"
        Me.txZiskSDPHK.ReadOnly = True
        Me.txZiskSDPHK.Size = New System.Drawing.Size(110, 20)
        Me.txZiskSDPHK.TabIndex = 1425
        Me.txZiskSDPHK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label121
        '
        Me.Label121.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label121.Location = New System.Drawing.Point(32, 32)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(56, 13)
        Me.Label121.TabIndex = 1427
        Me.Label121.Text = "Hrubý zisk"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.TextBox46)
        Me.GroupBox30.Controls.Add(Me.Label122)
        Me.GroupBox30.Controls.Add(Me.txZiskSDPHnK)
        Me.GroupBox30.Controls.Add(Me.Label123)
        Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox30.Location = New System.Drawing.Point(508, 201)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(223, 66)
        Me.GroupBox30.TabIndex = 1472
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Hrubý zisk - NEPLÁTCE DPH"
        '
        'TextBox46
        '
        Me.TextBox46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox46.BackColor = System.Drawing.Color.White
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox46.Location = New System.Drawing.Point(-373, 77)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(120, 20)
        Me.TextBox46.TabIndex = 1434
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label122
        '
        Me.Label122.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label122.Location = New System.Drawing.Point(-425, 80)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(46, 13)
        Me.Label122.TabIndex = 1435
        Me.Label122.Text = "Zrušeno"
        '
        'txZiskSDPHnK
        '
        Me.txZiskSDPHnK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txZiskSDPHnK.BackColor = System.Drawing.Color.White
        Me.txZiskSDPHnK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txZiskSDPHnK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txZiskSDPHnK.Location = New System.Drawing.Point(93, 28)
        Me.txZiskSDPHnK.Name = "txZiskSDPHnK"
        Me.txZiskSDPHnK.ReadOnly = True
        Me.txZiskSDPHnK.Size = New System.Drawing.Size(110, 20)
        Me.txZiskSDPHnK.TabIndex = 1425
        Me.txZiskSDPHnK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label123
        '
        Me.Label123.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label123.Location = New System.Drawing.Point(31, 31)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(56, 13)
        Me.Label123.TabIndex = 1427
        Me.Label123.Text = "Hrubý zisk"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(43, 169)
        Me.TextBox38.Multiline = True
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(689, 25)
        Me.TextBox38.TabIndex = 1469
        Me.TextBox38.Text = "Graf znázorňuje uzavřené komise za udaný rok."
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ComboBox5)
        Me.GroupBox11.Controls.Add(Me.Label64)
        Me.GroupBox11.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox11.Controls.Add(Me.doKom)
        Me.GroupBox11.Controls.Add(Me.Label157)
        Me.GroupBox11.Controls.Add(Me.odKom)
        Me.GroupBox11.Controls.Add(Me.Label159)
        Me.GroupBox11.Controls.Add(Me.Label158)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(167, 358)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(450, 100)
        Me.GroupBox11.TabIndex = 1468
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Filtr"
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Vše", "Leden", "Únor", "Březen", "Duben", "Květen", "Červen", "Červenec", "Srpen", "Září", "Říjen", "Listopad", "Prosinec"})
        Me.ComboBox5.Location = New System.Drawing.Point(70, 31)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox5.TabIndex = 1466
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(27, 34)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(37, 13)
        Me.Label64.TabIndex = 1465
        Me.Label64.Text = "Měsíc"
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.BackColor = System.Drawing.Color.White
        Me.NumericUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.NumericUpDown5.Location = New System.Drawing.Point(70, 58)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.ReadOnly = True
        Me.NumericUpDown5.Size = New System.Drawing.Size(153, 20)
        Me.NumericUpDown5.TabIndex = 1286
        '
        'doKom
        '
        Me.doKom.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.doKom.CalendarForeColor = System.Drawing.Color.White
        Me.doKom.CalendarMonthBackground = System.Drawing.Color.Black
        Me.doKom.CalendarTitleBackColor = System.Drawing.Color.Maroon
        Me.doKom.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.doKom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.doKom.Location = New System.Drawing.Point(282, 58)
        Me.doKom.Name = "doKom"
        Me.doKom.Size = New System.Drawing.Size(153, 20)
        Me.doKom.TabIndex = 1279
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label157.Location = New System.Drawing.Point(37, 60)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(27, 13)
        Me.Label157.TabIndex = 1463
        Me.Label157.Text = "Rok"
        '
        'odKom
        '
        Me.odKom.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.odKom.CalendarForeColor = System.Drawing.Color.White
        Me.odKom.CalendarMonthBackground = System.Drawing.Color.Black
        Me.odKom.CalendarTitleBackColor = System.Drawing.Color.Maroon
        Me.odKom.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.odKom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.odKom.Location = New System.Drawing.Point(282, 31)
        Me.odKom.Name = "odKom"
        Me.odKom.Size = New System.Drawing.Size(153, 20)
        Me.odKom.TabIndex = 1280
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label159.Location = New System.Drawing.Point(255, 33)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(21, 13)
        Me.Label159.TabIndex = 1461
        Me.Label159.Text = "Od"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label158.Location = New System.Drawing.Point(255, 61)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(21, 13)
        Me.Label158.TabIndex = 1462
        Me.Label158.Text = "Do"
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(167, 477)
        Me.ProgressBar4.Maximum = 5
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(450, 15)
        Me.ProgressBar4.TabIndex = 1464
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label188.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label188.Location = New System.Drawing.Point(50, 28)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(37, 13)
        Me.Label188.TabIndex = 1442
        Me.Label188.Text = "Leden"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label167.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label167.Location = New System.Drawing.Point(684, 28)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(48, 13)
        Me.Label167.TabIndex = 1453
        Me.Label167.Text = "Prosinec"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label168.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label168.Location = New System.Drawing.Point(627, 28)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(47, 13)
        Me.Label168.TabIndex = 1452
        Me.Label168.Text = "Listopad"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label169.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label169.Location = New System.Drawing.Point(576, 28)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(33, 13)
        Me.Label169.TabIndex = 1451
        Me.Label169.Text = "Říjen"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label170.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label170.Location = New System.Drawing.Point(519, 28)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(28, 13)
        Me.Label170.TabIndex = 1450
        Me.Label170.Text = "Září"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label171.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label171.Location = New System.Drawing.Point(458, 28)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(35, 13)
        Me.Label171.TabIndex = 1449
        Me.Label171.Text = "Srpen"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label172.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label172.Location = New System.Drawing.Point(391, 28)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(53, 13)
        Me.Label172.TabIndex = 1448
        Me.Label172.Text = "Červenec"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label173.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label173.Location = New System.Drawing.Point(339, 28)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(41, 13)
        Me.Label173.TabIndex = 1447
        Me.Label173.Text = "Červen"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label174.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label174.Location = New System.Drawing.Point(281, 28)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(41, 13)
        Me.Label174.TabIndex = 1446
        Me.Label174.Text = "Květen"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label175.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label175.Location = New System.Drawing.Point(224, 28)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(39, 13)
        Me.Label175.TabIndex = 1445
        Me.Label175.Text = "Duben"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label176.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label176.Location = New System.Drawing.Point(165, 28)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(41, 13)
        Me.Label176.TabIndex = 1444
        Me.Label176.Text = "Březen"
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel70.Location = New System.Drawing.Point(681, 45)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(52, 1)
        Me.Panel70.TabIndex = 9
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label187.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label187.Location = New System.Drawing.Point(113, 28)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(30, 13)
        Me.Label187.TabIndex = 1443
        Me.Label187.Text = "Únor"
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel69.Location = New System.Drawing.Point(623, 45)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(52, 1)
        Me.Panel69.TabIndex = 9
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel68.Location = New System.Drawing.Point(565, 45)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(52, 1)
        Me.Panel68.TabIndex = 8
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel67.Location = New System.Drawing.Point(507, 45)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(52, 1)
        Me.Panel67.TabIndex = 7
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel66.Location = New System.Drawing.Point(449, 45)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(52, 1)
        Me.Panel66.TabIndex = 6
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel65.Location = New System.Drawing.Point(391, 45)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(52, 1)
        Me.Panel65.TabIndex = 5
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel64.Location = New System.Drawing.Point(333, 45)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(52, 1)
        Me.Panel64.TabIndex = 4
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel47.Location = New System.Drawing.Point(101, 45)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(52, 1)
        Me.Panel47.TabIndex = 1
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel48.Location = New System.Drawing.Point(159, 45)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(52, 1)
        Me.Panel48.TabIndex = 2
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel63.Location = New System.Drawing.Point(275, 45)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(52, 1)
        Me.Panel63.TabIndex = 3
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel49.Location = New System.Drawing.Point(217, 45)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(52, 1)
        Me.Panel49.TabIndex = 2
        '
        'Panel180
        '
        Me.Panel180.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel180.Controls.Add(Me.Panel46)
        Me.Panel180.ForeColor = System.Drawing.Color.White
        Me.Panel180.Location = New System.Drawing.Point(43, 44)
        Me.Panel180.Name = "Panel180"
        Me.Panel180.Size = New System.Drawing.Size(52, 119)
        Me.Panel180.TabIndex = 1430
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel46.Location = New System.Drawing.Point(1, 1)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(52, 1)
        Me.Panel46.TabIndex = 0
        '
        'Panel179
        '
        Me.Panel179.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel179.ForeColor = System.Drawing.Color.White
        Me.Panel179.Location = New System.Drawing.Point(391, 44)
        Me.Panel179.Name = "Panel179"
        Me.Panel179.Size = New System.Drawing.Size(52, 119)
        Me.Panel179.TabIndex = 1436
        '
        'Panel178
        '
        Me.Panel178.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel178.ForeColor = System.Drawing.Color.White
        Me.Panel178.Location = New System.Drawing.Point(217, 44)
        Me.Panel178.Name = "Panel178"
        Me.Panel178.Size = New System.Drawing.Size(52, 119)
        Me.Panel178.TabIndex = 1433
        '
        'Panel177
        '
        Me.Panel177.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel177.ForeColor = System.Drawing.Color.White
        Me.Panel177.Location = New System.Drawing.Point(565, 44)
        Me.Panel177.Name = "Panel177"
        Me.Panel177.Size = New System.Drawing.Size(52, 119)
        Me.Panel177.TabIndex = 1439
        '
        'Panel176
        '
        Me.Panel176.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel176.ForeColor = System.Drawing.Color.White
        Me.Panel176.Location = New System.Drawing.Point(101, 44)
        Me.Panel176.Name = "Panel176"
        Me.Panel176.Size = New System.Drawing.Size(52, 119)
        Me.Panel176.TabIndex = 1431
        '
        'Panel175
        '
        Me.Panel175.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel175.ForeColor = System.Drawing.Color.White
        Me.Panel175.Location = New System.Drawing.Point(449, 44)
        Me.Panel175.Name = "Panel175"
        Me.Panel175.Size = New System.Drawing.Size(52, 119)
        Me.Panel175.TabIndex = 1437
        '
        'Panel174
        '
        Me.Panel174.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel174.ForeColor = System.Drawing.Color.White
        Me.Panel174.Location = New System.Drawing.Point(275, 44)
        Me.Panel174.Name = "Panel174"
        Me.Panel174.Size = New System.Drawing.Size(52, 119)
        Me.Panel174.TabIndex = 1435
        '
        'Panel173
        '
        Me.Panel173.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel173.ForeColor = System.Drawing.Color.White
        Me.Panel173.Location = New System.Drawing.Point(623, 44)
        Me.Panel173.Name = "Panel173"
        Me.Panel173.Size = New System.Drawing.Size(52, 119)
        Me.Panel173.TabIndex = 1441
        '
        'Panel172
        '
        Me.Panel172.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel172.ForeColor = System.Drawing.Color.White
        Me.Panel172.Location = New System.Drawing.Point(159, 44)
        Me.Panel172.Name = "Panel172"
        Me.Panel172.Size = New System.Drawing.Size(52, 119)
        Me.Panel172.TabIndex = 1432
        '
        'Panel169
        '
        Me.Panel169.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel169.ForeColor = System.Drawing.Color.White
        Me.Panel169.Location = New System.Drawing.Point(507, 44)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(52, 119)
        Me.Panel169.TabIndex = 1438
        '
        'Panel168
        '
        Me.Panel168.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel168.ForeColor = System.Drawing.Color.White
        Me.Panel168.Location = New System.Drawing.Point(333, 44)
        Me.Panel168.Name = "Panel168"
        Me.Panel168.Size = New System.Drawing.Size(52, 119)
        Me.Panel168.TabIndex = 1434
        '
        'Panel167
        '
        Me.Panel167.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel167.ForeColor = System.Drawing.Color.White
        Me.Panel167.Location = New System.Drawing.Point(681, 44)
        Me.Panel167.Name = "Panel167"
        Me.Panel167.Size = New System.Drawing.Size(52, 119)
        Me.Panel167.TabIndex = 1440
        '
        'TabPage21
        '
        Me.TabPage21.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage21.Controls.Add(Me.GroupBox31)
        Me.TabPage21.Controls.Add(Me.GroupBox32)
        Me.TabPage21.Controls.Add(Me.GroupBox33)
        Me.TabPage21.Controls.Add(Me.GroupBox35)
        Me.TabPage21.Controls.Add(Me.TextBox42)
        Me.TabPage21.Controls.Add(Me.Label237)
        Me.TabPage21.Controls.Add(Me.ProgressBar5)
        Me.TabPage21.Controls.Add(Me.Panel77)
        Me.TabPage21.Controls.Add(Me.Panel78)
        Me.TabPage21.Controls.Add(Me.Panel79)
        Me.TabPage21.Controls.Add(Me.Panel80)
        Me.TabPage21.Controls.Add(Me.Panel81)
        Me.TabPage21.Controls.Add(Me.Panel82)
        Me.TabPage21.Controls.Add(Me.Panel83)
        Me.TabPage21.Controls.Add(Me.Panel84)
        Me.TabPage21.Controls.Add(Me.Panel85)
        Me.TabPage21.Controls.Add(Me.Panel86)
        Me.TabPage21.Controls.Add(Me.Panel87)
        Me.TabPage21.Controls.Add(Me.Panel88)
        Me.TabPage21.Controls.Add(Me.Label236)
        Me.TabPage21.Controls.Add(Me.Label235)
        Me.TabPage21.Controls.Add(Me.Label224)
        Me.TabPage21.Controls.Add(Me.Label223)
        Me.TabPage21.Controls.Add(Me.Label222)
        Me.TabPage21.Controls.Add(Me.Label221)
        Me.TabPage21.Controls.Add(Me.Label220)
        Me.TabPage21.Controls.Add(Me.Label219)
        Me.TabPage21.Controls.Add(Me.Label218)
        Me.TabPage21.Controls.Add(Me.Label217)
        Me.TabPage21.Controls.Add(Me.Label216)
        Me.TabPage21.Controls.Add(Me.GroupBox12)
        Me.TabPage21.Controls.Add(Me.Panel191)
        Me.TabPage21.Controls.Add(Me.Panel190)
        Me.TabPage21.Controls.Add(Me.Panel189)
        Me.TabPage21.Controls.Add(Me.Panel188)
        Me.TabPage21.Controls.Add(Me.Panel187)
        Me.TabPage21.Controls.Add(Me.Panel186)
        Me.TabPage21.Controls.Add(Me.Panel185)
        Me.TabPage21.Controls.Add(Me.Panel184)
        Me.TabPage21.Controls.Add(Me.Panel183)
        Me.TabPage21.Controls.Add(Me.Panel182)
        Me.TabPage21.Controls.Add(Me.Panel181)
        Me.TabPage21.Controls.Add(Me.Panel171)
        Me.TabPage21.Location = New System.Drawing.Point(4, 28)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(776, 505)
        Me.TabPage21.TabIndex = 3
        Me.TabPage21.Text = "Maloobchod"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label85)
        Me.GroupBox31.Controls.Add(Me.txZrusenoM)
        Me.GroupBox31.Controls.Add(Me.Label86)
        Me.GroupBox31.Controls.Add(Me.Label124)
        Me.GroupBox31.Controls.Add(Me.txProdanoM)
        Me.GroupBox31.Controls.Add(Me.Label128)
        Me.GroupBox31.Controls.Add(Me.txVykoupenoM)
        Me.GroupBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox31.Location = New System.Drawing.Point(43, 200)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(230, 139)
        Me.GroupBox31.TabIndex = 1508
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Celkem"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label85.Location = New System.Drawing.Point(51, 80)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(46, 13)
        Me.Label85.TabIndex = 1437
        Me.Label85.Text = "Zrušeno"
        '
        'txZrusenoM
        '
        Me.txZrusenoM.BackColor = System.Drawing.Color.White
        Me.txZrusenoM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txZrusenoM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txZrusenoM.Location = New System.Drawing.Point(103, 77)
        Me.txZrusenoM.Name = "txZrusenoM"
        Me.txZrusenoM.ReadOnly = True
        Me.txZrusenoM.Size = New System.Drawing.Size(110, 20)
        Me.txZrusenoM.TabIndex = 1436
        Me.txZrusenoM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label86
        '
        Me.Label86.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label86.Location = New System.Drawing.Point(-418, 80)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(46, 13)
        Me.Label86.TabIndex = 1435
    End Sub

End Class
