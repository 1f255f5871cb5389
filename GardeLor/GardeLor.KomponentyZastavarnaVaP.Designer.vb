Partial Public Class HlavniOkno
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel6.Controls.Add(Me.ZasFiltrovat)
        Me.Panel6.Controls.Add(Me.ZasTisk)
        Me.Panel6.Controls.Add(Me.ZDatumOd)
        Me.Panel6.Controls.Add(Me.ZDatumDo)
        Me.Panel6.Controls.Add(Me.ZObdobi)
        Me.Panel6.Controls.Add(Me.ZUctoval)
        Me.Panel6.Controls.Add(Me.ZStav)
        Me.Panel6.Controls.Add(Me.ZVIP)
        Me.Panel6.Controls.Add(Me.ZSkupina)
        Me.Panel6.Controls.Add(Me.tSum2)
        Me.Panel6.Controls.Add(Me.tSum)
        Me.Panel6.Controls.Add(Me.ZasVamazFiltr)
        Me.Panel6.Controls.Add(Me.ZPrijmeni)
        Me.Panel6.Controls.Add(Me.ZRC)
        Me.Panel6.Controls.Add(Me.ZPredmet)
        Me.Panel6.Controls.Add(Me.ZSmluva)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Panel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(0, 335)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(776, 148)
        Me.Panel6.TabIndex = 1239
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(107, 14)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(74, 13)
        Me.Label24.TabIndex = 1290
        Me.Label24.Text = "Smlouva číslo"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(360, 92)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 13)
        Me.Label20.TabIndex = 1289
        Me.Label20.Text = "VIP"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(338, 66)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 13)
        Me.Label21.TabIndex = 1288
        Me.Label21.Text = "Skupina"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(340, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(44, 13)
        Me.Label22.TabIndex = 1287
        Me.Label22.Text = "Účtoval"
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(355, 14)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 13)
        Me.Label23.TabIndex = 1286
        Me.Label23.Text = "Stav"
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(555, 119)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 13)
        Me.Label19.TabIndex = 1285
        Me.Label19.Text = "Výpis vráceno"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(555, 93)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(73, 13)
        Me.Label18.TabIndex = 1284
        Me.Label18.Text = "Výpis půjčeno"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(340, 119)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 1283
        Me.Label17.Text = "Do data"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(136, 119)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 1282
        Me.Label12.Text = "Od data"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(134, 92)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 13)
        Me.Label15.TabIndex = 1281
        Me.Label15.Text = "Předmět"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(133, 66)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 1280
        Me.Label16.Text = "Příjmení"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(585, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 13)
        Me.Label11.TabIndex = 1279
        Me.Label11.Text = "Období"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(116, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 13)
        Me.Label13.TabIndex = 1277
        Me.Label13.Text = "Rodné číslo"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(19, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 16)
        Me.Label14.TabIndex = 1276
        Me.Label14.Text = "FILTR"
        '
        'ZasFiltrovat
        '
        Me.ZasFiltrovat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZasFiltrovat.BackColor = System.Drawing.SystemColors.Control
        Me.ZasFiltrovat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZasFiltrovat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZasFiltrovat.Location = New System.Drawing.Point(16, 39)
        Me.ZasFiltrovat.Name = "ZasFiltrovat"
        Me.ZasFiltrovat.Size = New System.Drawing.Size(50, 26)
        Me.ZasFiltrovat.TabIndex = 1275
        Me.ZasFiltrovat.Text = "OK"
        Me.ZasFiltrovat.UseVisualStyleBackColor = False
        '
        'ZasTisk
        '
        Me.ZasTisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZasTisk.BackColor = System.Drawing.SystemColors.Control
        Me.ZasTisk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZasTisk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZasTisk.Location = New System.Drawing.Point(16, 103)
        Me.ZasTisk.Name = "ZasTisk"
        Me.ZasTisk.Size = New System.Drawing.Size(50, 26)
        Me.ZasTisk.TabIndex = 1261
        Me.ZasTisk.Text = "Tisk"
        Me.ZasTisk.UseVisualStyleBackColor = False
        '
        'ZDatumOd
        '
        Me.ZDatumOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZDatumOd.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ZDatumOd.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ZDatumOd.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.ZDatumOd.Location = New System.Drawing.Point(187, 115)
        Me.ZDatumOd.Name = "ZDatumOd"
        Me.ZDatumOd.Size = New System.Drawing.Size(133, 20)
        Me.ZDatumOd.TabIndex = 1274
        Me.ZDatumOd.Value = New Date(2011, 4, 30, 0, 0, 0, 0)
        '
        'ZDatumDo
        '
        Me.ZDatumDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZDatumDo.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ZDatumDo.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ZDatumDo.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.ZDatumDo.Location = New System.Drawing.Point(390, 116)
        Me.ZDatumDo.Name = "ZDatumDo"
        Me.ZDatumDo.Size = New System.Drawing.Size(140, 20)
        Me.ZDatumDo.TabIndex = 1273
        Me.ZDatumDo.Value = New Date(2011, 4, 30, 0, 0, 0, 0)
        '
        'ZObdobi
        '
        Me.ZObdobi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZObdobi.BackColor = System.Drawing.SystemColors.Window
        Me.ZObdobi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZObdobi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZObdobi.FormattingEnabled = True
        Me.ZObdobi.Items.AddRange(New Object() {"Den", "Týden", "Měsíc", "Dva měsíce", "Pololetí", "Rok"})
        Me.ZObdobi.Location = New System.Drawing.Point(634, 10)
        Me.ZObdobi.Name = "ZObdobi"
        Me.ZObdobi.Size = New System.Drawing.Size(128, 21)
        Me.ZObdobi.TabIndex = 1272
        '
        'ZUctoval
        '
        Me.ZUctoval.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZUctoval.BackColor = System.Drawing.SystemColors.Window
        Me.ZUctoval.DataSource = Me.OpravneniBindingSource
        Me.ZUctoval.DisplayMember = "Jmeno"
        Me.ZUctoval.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZUctoval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZUctoval.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ZUctoval.FormattingEnabled = True
        Me.ZUctoval.Location = New System.Drawing.Point(390, 37)
        Me.ZUctoval.Name = "ZUctoval"
        Me.ZUctoval.Size = New System.Drawing.Size(140, 21)
        Me.ZUctoval.TabIndex = 1271
        Me.ZUctoval.ValueMember = "ID"
        '
        'OpravneniBindingSource
        '
        Me.OpravneniBindingSource.DataMember = "Opravneni"
        Me.OpravneniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZStav
        '
        Me.ZStav.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZStav.BackColor = System.Drawing.SystemColors.Window
        Me.ZStav.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZStav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZStav.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ZStav.FormattingEnabled = True
        Me.ZStav.Items.AddRange(New Object() {"Aktivní", "Aktivní prodloužené", "Aktivní bez poplatku", "Ukončené", "Aktivní propadlé", "Převedené do VaP", "Zrušeno"})
        Me.ZStav.Location = New System.Drawing.Point(390, 11)
        Me.ZStav.Name = "ZStav"
        Me.ZStav.Size = New System.Drawing.Size(140, 21)
        Me.ZStav.TabIndex = 1270
        '
        'ZVIP
        '
        Me.ZVIP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZVIP.BackColor = System.Drawing.SystemColors.Window
        Me.ZVIP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZVIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZVIP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ZVIP.FormattingEnabled = True
        Me.ZVIP.Items.AddRange(New Object() {"Ano", "Ne"})
        Me.ZVIP.Location = New System.Drawing.Point(390, 89)
        Me.ZVIP.Name = "ZVIP"
        Me.ZVIP.Size = New System.Drawing.Size(140, 21)
        Me.ZVIP.TabIndex = 1269
        '
        'ZSkupina
        '
        Me.ZSkupina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZSkupina.BackColor = System.Drawing.SystemColors.Window
        Me.ZSkupina.DataSource = Me.SkupinyBindingSource
        Me.ZSkupina.DisplayMember = "Skupiny"
        Me.ZSkupina.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZSkupina.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ZSkupina.FormattingEnabled = True
        Me.ZSkupina.Location = New System.Drawing.Point(390, 63)
        Me.ZSkupina.Name = "ZSkupina"
        Me.ZSkupina.Size = New System.Drawing.Size(140, 21)
        Me.ZSkupina.TabIndex = 1268
        Me.ZSkupina.ValueMember = "ID-Skupin"
        '
        'SkupinyBindingSource
        '
        Me.SkupinyBindingSource.DataMember = "Skupiny"
        Me.SkupinyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'tSum2
        '
        Me.tSum2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tSum2.BackColor = System.Drawing.SystemColors.Control
        Me.tSum2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tSum2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tSum2.Location = New System.Drawing.Point(634, 116)
        Me.tSum2.Multiline = True
        Me.tSum2.Name = "tSum2"
        Me.tSum2.ReadOnly = True
        Me.tSum2.Size = New System.Drawing.Size(128, 20)
        Me.tSum2.TabIndex = 1257
        Me.tSum2.TabStop = False
        Me.tSum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tSum
        '
        Me.tSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tSum.BackColor = System.Drawing.SystemColors.Control
        Me.tSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tSum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tSum.Location = New System.Drawing.Point(634, 90)
        Me.tSum.Multiline = True
        Me.tSum.Name = "tSum"
        Me.tSum.ReadOnly = True
        Me.tSum.Size = New System.Drawing.Size(128, 20)
        Me.tSum.TabIndex = 1256
        Me.tSum.TabStop = False
        Me.tSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZasVamazFiltr
        '
        Me.ZasVamazFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZasVamazFiltr.BackColor = System.Drawing.SystemColors.Control
        Me.ZasVamazFiltr.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZasVamazFiltr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZasVamazFiltr.Location = New System.Drawing.Point(16, 71)
        Me.ZasVamazFiltr.Name = "ZasVamazFiltr"
        Me.ZasVamazFiltr.Size = New System.Drawing.Size(50, 26)
        Me.ZasVamazFiltr.TabIndex = 1265
        Me.ZasVamazFiltr.Text = "X"
        Me.ZasVamazFiltr.UseVisualStyleBackColor = False
        '
        'ZPrijmeni
        '
        Me.ZPrijmeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZPrijmeni.BackColor = System.Drawing.SystemColors.Window
        Me.ZPrijmeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZPrijmeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ZPrijmeni.Location = New System.Drawing.Point(187, 63)
        Me.ZPrijmeni.Name = "ZPrijmeni"
        Me.ZPrijmeni.Size = New System.Drawing.Size(133, 20)
        Me.ZPrijmeni.TabIndex = 4
        Me.ZPrijmeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZRC
        '
        Me.ZRC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZRC.BackColor = System.Drawing.SystemColors.Window
        Me.ZRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZRC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ZRC.Location = New System.Drawing.Point(187, 37)
        Me.ZRC.Name = "ZRC"
        Me.ZRC.Size = New System.Drawing.Size(133, 20)
        Me.ZRC.TabIndex = 1248
        Me.ZRC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZPredmet
        '
        Me.ZPredmet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZPredmet.BackColor = System.Drawing.SystemColors.Window
        Me.ZPredmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZPredmet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ZPredmet.Location = New System.Drawing.Point(187, 89)
        Me.ZPredmet.Name = "ZPredmet"
        Me.ZPredmet.Size = New System.Drawing.Size(133, 20)
        Me.ZPredmet.TabIndex = 1252
        Me.ZPredmet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZSmluva
        '
        Me.ZSmluva.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZSmluva.BackColor = System.Drawing.SystemColors.Window
        Me.ZSmluva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZSmluva.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ZSmluva.Location = New System.Drawing.Point(187, 11)
        Me.ZSmluva.Name = "ZSmluva"
        Me.ZSmluva.Size = New System.Drawing.Size(133, 20)
        Me.ZSmluva.TabIndex = 5
        Me.ZSmluva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel12
        '
        Me.Panel12.AutoScroll = True
        Me.Panel12.BackColor = System.Drawing.SystemColors.Control
        Me.Panel12.Controls.Add(Me.webSearch)
        Me.Panel12.Controls.Add(Me.tlNahledZastavy)
        Me.Panel12.Controls.Add(Me.txPredmet)
        Me.Panel12.Controls.Add(Me.tlNovaZastava)
        Me.Panel12.Controls.Add(Me.tlKopieZastavy)
        Me.Panel12.Controls.Add(Me.tlVraceniZastay)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(776, 44)
        Me.Panel12.TabIndex = 1240
        '
        'webSearch
        '
        Me.webSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.webSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.webSearch.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.webSearch.ForeColor = System.Drawing.Color.White
        Me.webSearch.Location = New System.Drawing.Point(651, 10)
        Me.webSearch.Name = "webSearch"
        Me.webSearch.Size = New System.Drawing.Size(117, 25)
        Me.webSearch.TabIndex = 1480
        Me.webSearch.Text = "Vyhledat na internetu"
        Me.webSearch.UseVisualStyleBackColor = False
        '
        'tlNahledZastavy
        '
        Me.tlNahledZastavy.BackColor = System.Drawing.SystemColors.Control
        Me.tlNahledZastavy.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlNahledZastavy.Location = New System.Drawing.Point(190, 7)
        Me.tlNahledZastavy.Name = "tlNahledZastavy"
        Me.tlNahledZastavy.Size = New System.Drawing.Size(50, 30)
        Me.tlNahledZastavy.TabIndex = 1268
        Me.tlNahledZastavy.Text = "Náhled"
        Me.tlNahledZastavy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlNahledZastavy.UseVisualStyleBackColor = False
        '
        'txPredmet
        '
        Me.txPredmet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txPredmet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txPredmet.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txPredmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPredmet.Location = New System.Drawing.Point(507, 13)
        Me.txPredmet.Name = "txPredmet"
        Me.txPredmet.Size = New System.Drawing.Size(138, 20)
        Me.txPredmet.TabIndex = 1479
        '
        'tlNovaZastava
        '
        Me.tlNovaZastava.BackColor = System.Drawing.SystemColors.Control
        Me.tlNovaZastava.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlNovaZastava.Location = New System.Drawing.Point(8, 7)
        Me.tlNovaZastava.Name = "tlNovaZastava"
        Me.tlNovaZastava.Size = New System.Drawing.Size(45, 30)
        Me.tlNovaZastava.TabIndex = 1267
        Me.tlNovaZastava.Text = "Nová"
        Me.tlNovaZastava.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlNovaZastava.UseVisualStyleBackColor = False
        '
        'tlKopieZastavy
        '
        Me.tlKopieZastavy.BackColor = System.Drawing.SystemColors.Control
        Me.tlKopieZastavy.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlKopieZastavy.Location = New System.Drawing.Point(246, 7)
        Me.tlKopieZastavy.Name = "tlKopieZastavy"
        Me.tlKopieZastavy.Size = New System.Drawing.Size(45, 30)
        Me.tlKopieZastavy.TabIndex = 1270
        Me.tlKopieZastavy.Text = "Kopie"
        Me.tlKopieZastavy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlKopieZastavy.UseVisualStyleBackColor = False
        '
        'tlVraceniZastay
        '
        Me.tlVraceniZastay.BackColor = System.Drawing.SystemColors.Control
        Me.tlVraceniZastay.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlVraceniZastay.Location = New System.Drawing.Point(59, 7)
        Me.tlVraceniZastay.Name = "tlVraceniZastay"
        Me.tlVraceniZastay.Size = New System.Drawing.Size(125, 30)
        Me.tlVraceniZastay.TabIndex = 1269
        Me.tlVraceniZastay.Text = "Vrácení / Prodloužení"
        Me.tlVraceniZastay.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlVraceniZastay.UseVisualStyleBackColor = False
        '
        'TabVaP
        '
        Me.TabVaP.BackColor = System.Drawing.Color.Black
        Me.TabVaP.Controls.Add(Me.DataGridView1)
        Me.TabVaP.Controls.Add(Me.SplitContainer2)
        Me.TabVaP.Controls.Add(Me.Panel2)
        Me.TabVaP.Location = New System.Drawing.Point(4, 22)
        Me.TabVaP.Name = "TabVaP"
        Me.TabVaP.Size = New System.Drawing.Size(776, 483)
        Me.TabVaP.TabIndex = 1
        Me.TabVaP.Text = "Výkup a Prodej"
        Me.TabVaP.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDVaPDataGridViewTextBoxColumn, Me.DokladVaPDataGridViewTextBoxColumn, Me.SmlouvaVaPDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn14, Me.StavVaPDataGridViewTextBoxColumn, Me.PrijmeniAdresarDataGridViewTextBoxColumn, Me.JmenoAdresarDataGridViewTextBoxColumn, Me.DatumVykupuVaPDataGridViewTextBoxColumn, Me.DatumProdejeVaPDataGridViewTextBoxColumn, Me.PredmetVaPDataGridViewTextBoxColumn, Me.NakupVaPDataGridViewTextBoxColumn, Me.RabatVaPDataGridViewTextBoxColumn, Me.ProdejVaPDataGridViewTextBoxColumn, Me.SkupinyDataGridViewTextBoxColumn, Me.UctovalVaPDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.SmlouvaPrevodVaPDataGridViewTextBoxColumn, Me.DatumPrevoduVaPDataGridViewTextBoxColumn, Me.DatumZruseniVaPDataGridViewTextBoxColumn, Me.DatumReklamaceVaP, Me.PoznamkaVaPDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.VaPBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 44)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.Size = New System.Drawing.Size(776, 291)
        Me.DataGridView1.TabIndex = 1245
        '
        'IDVaPDataGridViewTextBoxColumn
        '
        Me.IDVaPDataGridViewTextBoxColumn.DataPropertyName = "ID-VaP"
        Me.IDVaPDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDVaPDataGridViewTextBoxColumn.Name = "IDVaPDataGridViewTextBoxColumn"
        Me.IDVaPDataGridViewTextBoxColumn.Width = 30
        '
        'DokladVaPDataGridViewTextBoxColumn
        '
        Me.DokladVaPDataGridViewTextBoxColumn.DataPropertyName = "DokladVaP"
        Me.DokladVaPDataGridViewTextBoxColumn.HeaderText = "Doklad"
        Me.DokladVaPDataGridViewTextBoxColumn.Name = "DokladVaPDataGridViewTextBoxColumn"
        Me.DokladVaPDataGridViewTextBoxColumn.ReadOnly = True
        Me.DokladVaPDataGridViewTextBoxColumn.Width = 60
        '
        'SmlouvaVaPDataGridViewTextBoxColumn
        '
        Me.SmlouvaVaPDataGridViewTextBoxColumn.DataPropertyName = "SmlouvaVaP"
        Me.SmlouvaVaPDataGridViewTextBoxColumn.HeaderText = "Smlouva"
        Me.SmlouvaVaPDataGridViewTextBoxColumn.Name = "SmlouvaVaPDataGridViewTextBoxColumn"
        Me.SmlouvaVaPDataGridViewTextBoxColumn.ReadOnly = True
        Me.SmlouvaVaPDataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Poznamka2VaP"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn14.HeaderText = "Info"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 120
        '
        'StavVaPDataGridViewTextBoxColumn
        '
        Me.StavVaPDataGridViewTextBoxColumn.DataPropertyName = "StavVaP"
        Me.StavVaPDataGridViewTextBoxColumn.HeaderText = "Stav"
        Me.StavVaPDataGridViewTextBoxColumn.Name = "StavVaPDataGridViewTextBoxColumn"
        Me.StavVaPDataGridViewTextBoxColumn.ReadOnly = True
        Me.StavVaPDataGridViewTextBoxColumn.Width = 70
        '
        'PrijmeniAdresarDataGridViewTextBoxColumn
        '
        Me.PrijmeniAdresarDataGridViewTextBoxColumn.DataPropertyName = "PrijmeniAdresar"
        Me.PrijmeniAdresarDataGridViewTextBoxColumn.HeaderText = "Přijmení"
        Me.PrijmeniAdresarDataGridViewTextBoxColumn.Name = "PrijmeniAdresarDataGridViewTextBoxColumn"
        Me.PrijmeniAdresarDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrijmeniAdresarDataGridViewTextBoxColumn.Width = 60
        '
        'JmenoAdresarDataGridViewTextBoxColumn
        '
        Me.JmenoAdresarDataGridViewTextBoxColumn.DataPropertyName = "JmenoAdresar"
        Me.JmenoAdresarDataGridViewTextBoxColumn.HeaderText = "Jméno"
        Me.JmenoAdresarDataGridViewTextBoxColumn.Name = "JmenoAdresarDataGridViewTextBoxColumn"
        Me.JmenoAdresarDataGridViewTextBoxColumn.ReadOnly = True
        Me.JmenoAdresarDataGridViewTextBoxColumn.Width = 60
        '
        'DatumVykupuVaPDataGridViewTextBoxColumn
        '
        Me.DatumVykupuVaPDataGridViewTextBoxColumn.DataPropertyName = "DatumVykupuVaP"
        Me.DatumVykupuVaPDataGridViewTextBoxColumn.HeaderText = "Datum výkupu"
        Me.DatumVykupuVaPDataGridViewTextBoxColumn.Name = "DatumVykupuVaPDataGridViewTextBoxColumn"
        Me.DatumVykupuVaPDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumVykupuVaPDataGridViewTextBoxColumn.Width = 80
        '
        'DatumProdejeVaPDataGridViewTextBoxColumn
        '
        Me.DatumProdejeVaPDataGridViewTextBoxColumn.DataPropertyName = "DatumProdejeVaP"
        Me.DatumProdejeVaPDataGridViewTextBoxColumn.HeaderText = "Datum prodeje"
        Me.DatumProdejeVaPDataGridViewTextBoxColumn.Name = "DatumProdejeVaPDataGridViewTextBoxColumn"
        Me.DatumProdejeVaPDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumProdejeVaPDataGridViewTextBoxColumn.Width = 80
        '
        'PredmetVaPDataGridViewTextBoxColumn
        '
        Me.PredmetVaPDataGridViewTextBoxColumn.DataPropertyName = "PredmetVaP"
        Me.PredmetVaPDataGridViewTextBoxColumn.HeaderText = "Předmět"
        Me.PredmetVaPDataGridViewTextBoxColumn.Name = "PredmetVaPDataGridViewTextBoxColumn"
        Me.PredmetVaPDataGridViewTextBoxColumn.ReadOnly = True
        Me.PredmetVaPDataGridViewTextBoxColumn.Width = 80
        '
        'NakupVaPDataGridViewTextBoxColumn
        '
        Me.NakupVaPDataGridViewTextBoxColumn.DataPropertyName = "NakupVaP"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.NakupVaPDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.NakupVaPDataGridViewTextBoxColumn.HeaderText = "Nákup"
        Me.NakupVaPDataGridViewTextBoxColumn.Name = "NakupVaPDataGridViewTextBoxColumn"
        Me.NakupVaPDataGridViewTextBoxColumn.ReadOnly = True
        Me.NakupVaPDataGridViewTextBoxColumn.Width = 70
        '
        'RabatVaPDataGridViewTextBoxColumn
        '
        Me.RabatVaPDataGridViewTextBoxColumn.DataPropertyName = "RabatVaP"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "C0"
        Me.RabatVaPDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.RabatVaPDataGridViewTextBoxColumn.HeaderText = "Rabat"
        Me.RabatVaPDataGridViewTextBoxColumn.Name = "RabatVaPDataGridViewTextBoxColumn"
        Me.RabatVaPDataGridViewTextBoxColumn.ReadOnly = True
        Me.RabatVaPDataGridViewTextBoxColumn.Width = 70
        '
        'ProdejVaPDataGridViewTextBoxColumn
        '
        Me.ProdejVaPDataGridViewTextBoxColumn.DataPropertyName = "ProdejVaP"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C0"
        Me.ProdejVaPDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.ProdejVaPDataGridViewTextBoxColumn.HeaderText = "Prodej"
        Me.ProdejVaPDataGridViewTextBoxColumn.Name = "ProdejVaPDataGridViewTextBoxColumn"
        Me.ProdejVaPDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdejVaPDataGridViewTextBoxColumn.Width = 70
        '
        'SkupinyDataGridViewTextBoxColumn
        '
        Me.SkupinyDataGridViewTextBoxColumn.DataPropertyName = "Skupiny"
        Me.SkupinyDataGridViewTextBoxColumn.HeaderText = "Skupiny"
        Me.SkupinyDataGridViewTextBoxColumn.Name = "SkupinyDataGridViewTextBoxColumn"
        Me.SkupinyDataGridViewTextBoxColumn.ReadOnly = True
        Me.SkupinyDataGridViewTextBoxColumn.Width = 80
        '
        'UctovalVaPDataGridViewTextBoxColumn
        '
        Me.UctovalVaPDataGridViewTextBoxColumn.DataPropertyName = "UctovalVaP"
        Me.UctovalVaPDataGridViewTextBoxColumn.HeaderText = "Účtoval"
        Me.UctovalVaPDataGridViewTextBoxColumn.Name = "UctovalVaPDataGridViewTextBoxColumn"
        Me.UctovalVaPDataGridViewTextBoxColumn.ReadOnly = True
        Me.UctovalVaPDataGridViewTextBoxColumn.Width = 80
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "PocetKovuVaP"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Ks"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Width = 30
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "GramuVaP"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Gramů"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Width = 50
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "KcZaGramVaP"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C0"
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn43.HeaderText = "Kč/g"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Width = 50
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "RyzostVaP"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Ryzost"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Width = 50
        '
        'SmlouvaPrevodVaPDataGridViewTextBoxColumn
        '
        Me.SmlouvaPrevodVaPDataGridViewTextBoxColumn.DataPropertyName = "SmlouvaPrevodVaP"
        Me.SmlouvaPrevodVaPDataGridViewTextBoxColumn.HeaderText = "Smlouva převodu"
        Me.SmlouvaPrevodVaPDataGridViewTextBoxColumn.Name = "SmlouvaPrevodVaPDataGridViewTextBoxColumn"
        Me.SmlouvaPrevodVaPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DatumPrevoduVaPDataGridViewTextBoxColumn
        '
        Me.DatumPrevoduVaPDataGridViewTextBoxColumn.DataPropertyName = "DatumPrevoduVaP"
        Me.DatumPrevoduVaPDataGridViewTextBoxColumn.HeaderText = "Datum vrácení"
        Me.DatumPrevoduVaPDataGridViewTextBoxColumn.Name = "DatumPrevoduVaPDataGridViewTextBoxColumn"
        Me.DatumPrevoduVaPDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumPrevoduVaPDataGridViewTextBoxColumn.Width = 80
        '
        'DatumZruseniVaPDataGridViewTextBoxColumn
        '
        Me.DatumZruseniVaPDataGridViewTextBoxColumn.DataPropertyName = "DatumZruseniVaP"
        Me.DatumZruseniVaPDataGridViewTextBoxColumn.HeaderText = "Datum zrušení"
        Me.DatumZruseniVaPDataGridViewTextBoxColumn.Name = "DatumZruseniVaPDataGridViewTextBoxColumn"
        Me.DatumZruseniVaPDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumZruseniVaPDataGridViewTextBoxColumn.Width = 80
        '
        'DatumReklamaceVaP
        '
        Me.DatumReklamaceVaP.DataPropertyName = "DatumReklamaceVaP"
        Me.DatumReklamaceVaP.HeaderText = "Datum reklamace"
        Me.DatumReklamaceVaP.Name = "DatumReklamaceVaP"
        Me.DatumReklamaceVaP.ReadOnly = True
        '
        'PoznamkaVaPDataGridViewTextBoxColumn
        '
        Me.PoznamkaVaPDataGridViewTextBoxColumn.DataPropertyName = "PoznamkaVaP"
        Me.PoznamkaVaPDataGridViewTextBoxColumn.HeaderText = "Poznámka"
        Me.PoznamkaVaPDataGridViewTextBoxColumn.Name = "PoznamkaVaPDataGridViewTextBoxColumn"
        Me.PoznamkaVaPDataGridViewTextBoxColumn.ReadOnly = True
        Me.PoznamkaVaPDataGridViewTextBoxColumn.Width = 80
        '
        'VaPBindingSource
        '
        Me.VaPBindingSource.DataMember = "VaP"
        Me.VaPBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer2.Panel1.Controls.Add(Me.tlProdejVaPBez)
        Me.SplitContainer2.Panel1.Controls.Add(Me.tlRozdelit)
        Me.SplitContainer2.Panel1.Controls.Add(Me.tlVraceniVaP)
        Me.SplitContainer2.Panel1.Controls.Add(Me.tlReklamovatVaP)
        Me.SplitContainer2.Panel1.Controls.Add(Me.tlNahledVaP)
        Me.SplitContainer2.Panel1.Controls.Add(Me.tlProdejVaP)
        Me.SplitContainer2.Panel1.Controls.Add(Me.tlNovaVaP)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.AutoScroll = True
        Me.SplitContainer2.Panel2Collapsed = True
        Me.SplitContainer2.Size = New System.Drawing.Size(776, 44)
        Me.SplitContainer2.SplitterDistance = 490
        Me.SplitContainer2.TabIndex = 1243
        '
        'tlProdejVaPBez
        '
        Me.tlProdejVaPBez.BackColor = System.Drawing.SystemColors.Control
        Me.tlProdejVaPBez.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlProdejVaPBez.Location = New System.Drawing.Point(450, 7)
        Me.tlProdejVaPBez.Name = "tlProdejVaPBez"
        Me.tlProdejVaPBez.Size = New System.Drawing.Size(110, 30)
        Me.tlProdejVaPBez.TabIndex = 1273
        Me.tlProdejVaPBez.Text = "Prodej bez nákupu"
        Me.tlProdejVaPBez.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlProdejVaPBez.UseVisualStyleBackColor = False
        '
        'tlRozdelit
        '
        Me.tlRozdelit.BackColor = System.Drawing.SystemColors.Control
        Me.tlRozdelit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlRozdelit.Location = New System.Drawing.Point(252, 7)
        Me.tlRozdelit.Name = "tlRozdelit"
        Me.tlRozdelit.Size = New System.Drawing.Size(66, 30)
        Me.tlRozdelit.TabIndex = 1272
        Me.tlRozdelit.Text = "Rozdělení"
        Me.tlRozdelit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlRozdelit.UseVisualStyleBackColor = False
        '
        'tlVraceniVaP
        '
        Me.tlVraceniVaP.BackColor = System.Drawing.SystemColors.Control
        Me.tlVraceniVaP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlVraceniVaP.Location = New System.Drawing.Point(324, 7)
        Me.tlVraceniVaP.Name = "tlVraceniVaP"
        Me.tlVraceniVaP.Size = New System.Drawing.Size(120, 30)
        Me.tlVraceniVaP.TabIndex = 1271
        Me.tlVraceniVaP.Text = "Vrácení do zastvárny"
        Me.tlVraceniVaP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlVraceniVaP.UseVisualStyleBackColor = False
        '
        'tlReklamovatVaP
        '
        Me.tlReklamovatVaP.BackColor = System.Drawing.SystemColors.Control
        Me.tlReklamovatVaP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlReklamovatVaP.Location = New System.Drawing.Point(176, 7)
        Me.tlReklamovatVaP.Name = "tlReklamovatVaP"
        Me.tlReklamovatVaP.Size = New System.Drawing.Size(70, 30)
        Me.tlReklamovatVaP.TabIndex = 1270
        Me.tlReklamovatVaP.Text = "Reklamace"
        Me.tlReklamovatVaP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlReklamovatVaP.UseVisualStyleBackColor = False
        '
        'tlNahledVaP
        '
        Me.tlNahledVaP.BackColor = System.Drawing.SystemColors.Control
        Me.tlNahledVaP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlNahledVaP.Location = New System.Drawing.Point(120, 7)
        Me.tlNahledVaP.Name = "tlNahledVaP"
        Me.tlNahledVaP.Size = New System.Drawing.Size(50, 30)
        Me.tlNahledVaP.TabIndex = 1268
        Me.tlNahledVaP.Text = "Náhled"
        Me.tlNahledVaP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlNahledVaP.UseVisualStyleBackColor = False
        '
        'tlProdejVaP
        '
        Me.tlProdejVaP.BackColor = System.Drawing.SystemColors.Control
        Me.tlProdejVaP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlProdejVaP.Location = New System.Drawing.Point(64, 7)
        Me.tlProdejVaP.Name = "tlProdejVaP"
        Me.tlProdejVaP.Size = New System.Drawing.Size(50, 30)
        Me.tlProdejVaP.TabIndex = 1269
        Me.tlProdejVaP.Text = "Prodej"
        Me.tlProdejVaP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlProdejVaP.UseVisualStyleBackColor = False
        '
        'tlNovaVaP
        '
        Me.tlNovaVaP.BackColor = System.Drawing.SystemColors.Control
        Me.tlNovaVaP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlNovaVaP.Location = New System.Drawing.Point(8, 7)
        Me.tlNovaVaP.Name = "tlNovaVaP"
        Me.tlNovaVaP.Size = New System.Drawing.Size(50, 30)
        Me.tlNovaVaP.TabIndex = 1267
        Me.tlNovaVaP.Text = "Nákup"
        Me.tlNovaVaP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlNovaVaP.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.VaPFiltrovat)
        Me.Panel2.Controls.Add(Me.VaPTisk)
        Me.Panel2.Controls.Add(Me.VDatumOd)
        Me.Panel2.Controls.Add(Me.VDatumDo)
        Me.Panel2.Controls.Add(Me.VObdobi)
        Me.Panel2.Controls.Add(Me.VUctoval)
        Me.Panel2.Controls.Add(Me.VStav)
        Me.Panel2.Controls.Add(Me.VVIP)
        Me.Panel2.Controls.Add(Me.VSkupina)
        Me.Panel2.Controls.Add(Me.VtSum2)
        Me.Panel2.Controls.Add(Me.VtSum)
        Me.Panel2.Controls.Add(Me.VaPVamazFiltr)
        Me.Panel2.Controls.Add(Me.VPrijmeni)
        Me.Panel2.Controls.Add(Me.VRC)
        Me.Panel2.Controls.Add(Me.VPredmet)
        Me.Panel2.Controls.Add(Me.VSmluva)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(0, 335)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(776, 148)
        Me.Panel2.TabIndex = 1244
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(107, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 1290
        Me.Label3.Text = "Smlouva číslo"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(360, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 1289
        Me.Label4.Text = "VIP"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(338, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 1288
        Me.Label6.Text = "Skupina"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(340, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 1287
        Me.Label7.Text = "Účtoval"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(355, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 1286
        Me.Label8.Text = "Stav"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(564, 119)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 13)
        Me.Label9.TabIndex = 1285
        Me.Label9.Text = "Výpis prodej"
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

End Class
