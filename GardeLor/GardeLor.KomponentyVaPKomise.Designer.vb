Partial Class HlavniOkno
    Inherits System.Windows.Forms.Form

    'POZNÁMKA: následující procedura je vyžadována Návrhářem formuláře
    'Při provádění změn použijte Návrhář formuláře. 
    'Neupravujte je v editoru pro pokyny kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle257 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle274 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle258 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle259 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle260 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle261 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle262 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle263 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Label25.Location = New System.Drawing.Point(563, 93)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(65, 13)
        Label25.TabIndex = 1284
        Label25.Text = "Výpis nákup"
        '
        'Label26
        '
        Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label26.AutoSize = True
        Label26.BackColor = System.Drawing.SystemColors.Control
        Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label26.Location = New System.Drawing.Point(339, 119)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(45, 13)
        Label26.TabIndex = 1283
        Label26.Text = "Do data"
        '
        'Label27
        '
        Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label27.AutoSize = True
        Label27.BackColor = System.Drawing.SystemColors.Control
        Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label27.Location = New System.Drawing.Point(136, 118)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(45, 13)
        Label27.TabIndex = 1282
        Label27.Text = "Od data"
        '
        'Label28
        '
        Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label28.AutoSize = True
        Label28.BackColor = System.Drawing.SystemColors.Control
        Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label28.Location = New System.Drawing.Point(134, 92)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(47, 13)
        Label28.TabIndex = 1281
        Label28.Text = "Předmět"
        '
        'Label29
        '
        Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label29.AutoSize = True
        Label29.BackColor = System.Drawing.SystemColors.Control
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label29.Location = New System.Drawing.Point(133, 66)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(48, 13)
        Label29.TabIndex = 1280
        Label29.Text = "Příjmení"
        '
        'Label30
        '
        Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label30.AutoSize = True
        Label30.BackColor = System.Drawing.SystemColors.Control
        Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label30.Location = New System.Drawing.Point(585, 14)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(43, 13)
        Label30.TabIndex = 1279
        Label30.Text = "Období"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label31.AutoSize = True
        Label31.BackColor = System.Drawing.SystemColors.Control
        Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label31.Location = New System.Drawing.Point(116, 40)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(65, 13)
        Label31.TabIndex = 1277
        Label31.Text = "Rodné číslo"
        '
        'Label32
        '
        Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label32.AutoSize = True
        Label32.BackColor = System.Drawing.SystemColors.Control
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Label32.Location = New System.Drawing.Point(19, 20)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(45, 16)
        Label32.TabIndex = 1276
        Label32.Text = "FILTR"
        '
        'VaPFiltrovat
        '
        VaPFiltrovat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VaPFiltrovat.BackColor = System.Drawing.SystemColors.Control
        VaPFiltrovat.FlatStyle = System.Windows.Forms.FlatStyle.System
        VaPFiltrovat.ForeColor = System.Drawing.SystemColors.ControlText
        VaPFiltrovat.Location = New System.Drawing.Point(16, 39)
        VaPFiltrovat.Name = "VaPFiltrovat"
        VaPFiltrovat.Size = New System.Drawing.Size(50, 26)
        VaPFiltrovat.TabIndex = 1275
        VaPFiltrovat.Text = "OK"
        VaPFiltrovat.UseVisualStyleBackColor = False
        '
        'VaPTisk
        '
        VaPTisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VaPTisk.BackColor = System.Drawing.SystemColors.Control
        VaPTisk.FlatStyle = System.Windows.Forms.FlatStyle.System
        VaPTisk.ForeColor = System.Drawing.SystemColors.ControlText
        VaPTisk.Location = New System.Drawing.Point(16, 103)
        VaPTisk.Name = "VaPTisk"
        VaPTisk.Size = New System.Drawing.Size(50, 26)
        VaPTisk.TabIndex = 1261
        VaPTisk.Text = "Tisk"
        VaPTisk.UseVisualStyleBackColor = False
        '
        'VDatumOd
        '
        VDatumOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VDatumOd.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        VDatumOd.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(50, Byte), Integer))
        VDatumOd.CalendarTitleForeColor = System.Drawing.Color.Silver
        VDatumOd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VDatumOd.Location = New System.Drawing.Point(187, 115)
        VDatumOd.Name = "VDatumOd"
        VDatumOd.Size = New System.Drawing.Size(133, 20)
        VDatumOd.TabIndex = 1274
        VDatumOd.Value = New Date(2011, 4, 30, 0, 0, 0, 0)
        '
        'VDatumDo
        '
        VDatumDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VDatumDo.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        VDatumDo.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(50, Byte), Integer))
        VDatumDo.CalendarTitleForeColor = System.Drawing.Color.Silver
        VDatumDo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VDatumDo.Location = New System.Drawing.Point(390, 116)
        VDatumDo.Name = "VDatumDo"
        VDatumDo.Size = New System.Drawing.Size(140, 20)
        VDatumDo.TabIndex = 1273
        VDatumDo.Value = New Date(2011, 4, 30, 0, 0, 0, 0)
        '
        'VObdobi
        '
        VObdobi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VObdobi.BackColor = System.Drawing.SystemColors.Window
        VObdobi.FlatStyle = System.Windows.Forms.FlatStyle.System
        VObdobi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        VObdobi.FormattingEnabled = True
        VObdobi.Items.AddRange(New Object() {"Den", "Týden", "Měsíc", "Dva měsíce", "Pololetí", "Rok"})
        VObdobi.Location = New System.Drawing.Point(634, 10)
        VObdobi.Name = "VObdobi"
        VObdobi.Size = New System.Drawing.Size(128, 21)
        VObdobi.TabIndex = 1272
        '
        'VUctoval
        '
        VUctoval.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VUctoval.BackColor = System.Drawing.SystemColors.Window
        VUctoval.DataSource = Me.OpravneniBindingSource
        VUctoval.DisplayMember = "Jmeno"
        VUctoval.FlatStyle = System.Windows.Forms.FlatStyle.System
        VUctoval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VUctoval.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        VUctoval.FormattingEnabled = True
        VUctoval.Location = New System.Drawing.Point(390, 37)
        VUctoval.Name = "VUctoval"
        VUctoval.Size = New System.Drawing.Size(140, 21)
        VUctoval.TabIndex = 1271
        VUctoval.ValueMember = "ID"
        '
        'VStav
        '
        VStav.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VStav.BackColor = System.Drawing.SystemColors.Window
        VStav.FlatStyle = System.Windows.Forms.FlatStyle.System
        VStav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VStav.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        VStav.FormattingEnabled = True
        VStav.Items.AddRange(New Object() {"Skladem", "Skladem ze zastavárny", "Prodáno", "Prodáno ze zastavárny", "V reklamační lhůtě", "V reklamační lhůtě ze zastavárny", "Vrácení zástavy majiteli", "Zrušeno", "Zrušeno ze zastavárny", "Rozdělený doklad"})
        VStav.Location = New System.Drawing.Point(390, 11)
        VStav.Name = "VStav"
        VStav.Size = New System.Drawing.Size(140, 21)
        VStav.TabIndex = 1270
        '
        'VVIP
        '
        VVIP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VVIP.BackColor = System.Drawing.SystemColors.Window
        VVIP.FlatStyle = System.Windows.Forms.FlatStyle.System
        VVIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VVIP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        VVIP.FormattingEnabled = True
        VVIP.Items.AddRange(New Object() {"Ano", "Ne"})
        VVIP.Location = New System.Drawing.Point(390, 89)
        VVIP.Name = "VVIP"
        VVIP.Size = New System.Drawing.Size(140, 21)
        VVIP.TabIndex = 1269
        '
        'VSkupina
        '
        VSkupina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VSkupina.BackColor = System.Drawing.SystemColors.Window
        VSkupina.DataSource = Me.SkupinyBindingSource
        VSkupina.DisplayMember = "Skupiny"
        VSkupina.FlatStyle = System.Windows.Forms.FlatStyle.System
        VSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VSkupina.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        VSkupina.FormattingEnabled = True
        VSkupina.Location = New System.Drawing.Point(390, 63)
        VSkupina.Name = "VSkupina"
        VSkupina.Size = New System.Drawing.Size(140, 21)
        VSkupina.TabIndex = 1268
        VSkupina.ValueMember = "ID-Skupin"
        '
        'VtSum2
        '
        VtSum2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VtSum2.BackColor = System.Drawing.SystemColors.Control
        VtSum2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VtSum2.ForeColor = System.Drawing.SystemColors.ControlText
        VtSum2.Location = New System.Drawing.Point(634, 116)
        VtSum2.Multiline = True
        VtSum2.Name = "VtSum2"
        VtSum2.ReadOnly = True
        VtSum2.Size = New System.Drawing.Size(128, 20)
        VtSum2.TabIndex = 1257
        VtSum2.TabStop = False
        VtSum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VtSum
        '
        VtSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VtSum.BackColor = System.Drawing.SystemColors.Control
        VtSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VtSum.ForeColor = System.Drawing.SystemColors.ControlText
        VtSum.Location = New System.Drawing.Point(634, 90)
        VtSum.Multiline = True
        VtSum.Name = "VtSum"
        VtSum.ReadOnly = True
        VtSum.Size = New System.Drawing.Size(128, 20)
        VtSum.TabIndex = 1256
        VtSum.TabStop = False
        VtSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VaPVamazFiltr
        '
        VaPVamazFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VaPVamazFiltr.BackColor = System.Drawing.SystemColors.Control
        VaPVamazFiltr.FlatStyle = System.Windows.Forms.FlatStyle.System
        VaPVamazFiltr.ForeColor = System.Drawing.SystemColors.ControlText
        VaPVamazFiltr.Location = New System.Drawing.Point(16, 71)
        VaPVamazFiltr.Name = "VaPVamazFiltr"
        VaPVamazFiltr.Size = New System.Drawing.Size(50, 26)
        VaPVamazFiltr.TabIndex = 1265
        VaPVamazFiltr.Text = "X"
        VaPVamazFiltr.UseVisualStyleBackColor = False
        '
        'VPrijmeni
        '
        VPrijmeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VPrijmeni.BackColor = System.Drawing.SystemColors.Window
        VPrijmeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VPrijmeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        VPrijmeni.Location = New System.Drawing.Point(187, 63)
        VPrijmeni.Name = "VPrijmeni"
        VPrijmeni.Size = New System.Drawing.Size(133, 20)
        VPrijmeni.TabIndex = 4
        VPrijmeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VRC
        '
        VRC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VRC.BackColor = System.Drawing.SystemColors.Window
        VRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VRC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        VRC.Location = New System.Drawing.Point(187, 37)
        VRC.Name = "VRC"
        VRC.Size = New System.Drawing.Size(133, 20)
        VRC.TabIndex = 1248
        VRC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VPredmet
        '
        VPredmet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VPredmet.BackColor = System.Drawing.SystemColors.Window
        VPredmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VPredmet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        VPredmet.Location = New System.Drawing.Point(187, 89)
        VPredmet.Name = "VPredmet"
        VPredmet.Size = New System.Drawing.Size(133, 20)
        VPredmet.TabIndex = 1252
        VPredmet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VSmluva
        '
        VSmluva.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VSmluva.BackColor = System.Drawing.SystemColors.Window
        VSmluva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VSmluva.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        VSmluva.Location = New System.Drawing.Point(187, 11)
        VSmluva.Name = "VSmluva"
        VSmluva.Size = New System.Drawing.Size(133, 20)
        VSmluva.TabIndex = 5
        VSmluva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabK
        '
        TabK.BackColor = System.Drawing.Color.Black
        TabK.Controls.Add(DataGridView2)
        TabK.Controls.Add(SplitContainer3)
        TabK.Controls.Add(Panel3)
        TabK.Location = New System.Drawing.Point(4, 22)
        TabK.Name = "TabK"
        TabK.Size = New System.Drawing.Size(776, 483)
        TabK.TabIndex = 2
        TabK.Text = "Komise"
        TabK.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        DataGridView2.AllowUserToAddRows = False
        DataGridView2.AllowUserToDeleteRows = False
        DataGridView2.AutoGenerateColumns = False
        DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle257.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle257.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle257.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle257.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle257.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle257.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle257.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle257
        DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDKomiseDataGridViewTextBoxColumn, Me.DokladKomiseDataGridViewTextBoxColumn, Me.SmlouvaKomiseDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn3, Me.StavKomiseDataGridViewTextBoxColumn, Me.DatumKomiseDataGridViewTextBoxColumn, Me.DatumProdejeKomiseDataGridViewTextBoxColumn, Me.DatumVyplaceniKomiseDataGridViewTextBoxColumn, Me.PredmetKomiseDataGridViewTextBoxColumn, Me.SkupinyDataGridViewTextBoxColumn1, Me.NakupKomiseDataGridViewTextBoxColumn, Me.RabatKomiseDataGridViewTextBoxColumn, Me.ProdejKomiseDataGridViewTextBoxColumn, Me.PrijmeniAdresarDataGridViewTextBoxColumn1, Me.JmenoAdresarDataGridViewTextBoxColumn1, Me.DadumZruseniKomiseDataGridViewTextBoxColumn, Me.DatumReklamaceKomiseDataGridViewTextBoxColumn, Me.DatumPrevoduKomiseDataGridViewTextBoxColumn, Me.PoznamkaKomiseDataGridViewTextBoxColumn, Me.GramuKomiseDataGridViewTextBoxColumn, Me.KcZaGramKomiseDataGridViewTextBoxColumn, Me.RyzostKomiseDataGridViewTextBoxColumn, Me.UctovalKomiseDataGridViewTextBoxColumn, Me.DnuKomiseDataGridViewTextBoxColumn})
        DataGridView2.DataSource = Me.KomiseBindingSource
        DataGridViewCellStyle274.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle274.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle274.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle274.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle274.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle274.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle274.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView2.DefaultCellStyle = DataGridViewCellStyle274
        DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        DataGridView2.Location = New System.Drawing.Point(0, 44)
        DataGridView2.Name = "DataGridView2"
        DataGridViewCellStyle258.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle258.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle258.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle258.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle258.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle258.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle258
        DataGridView2.RowHeadersWidth = 20
        DataGridView2.Size = New System.Drawing.Size(776, 291)
        DataGridView2.TabIndex = 1245
        '
        'IDKomiseDataGridViewTextBoxColumn
        '
        IDKomiseDataGridViewTextBoxColumn.DataPropertyName = "ID-Komise"
        IDKomiseDataGridViewTextBoxColumn.HeaderText = "ID"
        IDKomiseDataGridViewTextBoxColumn.Name = "IDKomiseDataGridViewTextBoxColumn"
        IDKomiseDataGridViewTextBoxColumn.ReadOnly = True
        IDKomiseDataGridViewTextBoxColumn.Width = 30
        '
        'DokladKomiseDataGridViewTextBoxColumn
        '
        DokladKomiseDataGridViewTextBoxColumn.DataPropertyName = "DokladKomise"
        DokladKomiseDataGridViewTextBoxColumn.HeaderText = "Doklad"
        DokladKomiseDataGridViewTextBoxColumn.Name = "DokladKomiseDataGridViewTextBoxColumn"
        DokladKomiseDataGridViewTextBoxColumn.ReadOnly = True
        DokladKomiseDataGridViewTextBoxColumn.Width = 60
        '
        'SmlouvaKomiseDataGridViewTextBoxColumn
        '
        SmlouvaKomiseDataGridViewTextBoxColumn.DataPropertyName = "SmlouvaKomise"
        SmlouvaKomiseDataGridViewTextBoxColumn.HeaderText = "Smlouva"
        SmlouvaKomiseDataGridViewTextBoxColumn.Name = "SmlouvaKomiseDataGridViewTextBoxColumn"
        SmlouvaKomiseDataGridViewTextBoxColumn.ReadOnly = True
        SmlouvaKomiseDataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewTextBoxColumn3.DataPropertyName = "Poznamka2Komise"
        DataGridViewCellStyle259.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle259
        DataGridViewTextBoxColumn3.HeaderText = "Info"
        DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        DataGridViewTextBoxColumn3.ReadOnly = True
        DataGridViewTextBoxColumn3.Width = 120
        '
        'StavKomiseDataGridViewTextBoxColumn
        '
        StavKomiseDataGridViewTextBoxColumn.DataPropertyName = "StavKomise"
        StavKomiseDataGridViewTextBoxColumn.HeaderText = "Stav"
        StavKomiseDataGridViewTextBoxColumn.Name = "StavKomiseDataGridViewTextBoxColumn"
        StavKomiseDataGridViewTextBoxColumn.ReadOnly = True
        StavKomiseDataGridViewTextBoxColumn.Width = 90
        '
        'DatumKomiseDataGridViewTextBoxColumn
        '
        DatumKomiseDataGridViewTextBoxColumn.DataPropertyName = "DatumKomise"
        DatumKomiseDataGridViewTextBoxColumn.HeaderText = "Datum přijetí"
        DatumKomiseDataGridViewTextBoxColumn.Name = "DatumKomiseDataGridViewTextBoxColumn"
        DatumKomiseDataGridViewTextBoxColumn.ReadOnly = True
        DatumKomiseDataGridViewTextBoxColumn.Width = 70
        '
        'DatumProdejeKomiseDataGridViewTextBoxColumn
        '
        DatumProdejeKomiseDataGridViewTextBoxColumn.DataPropertyName = "DatumProdejeKomise"
        DatumProdejeKomiseDataGridViewTextBoxColumn.HeaderText = "Datum prodeje"
        DatumProdejeKomiseDataGridViewTextBoxColumn.Name = "DatumProdejeKomiseDataGridViewTextBoxColumn"
        DatumProdejeKomiseDataGridViewTextBoxColumn.ReadOnly = True
        DatumProdejeKomiseDataGridViewTextBoxColumn.Width = 70
        '
        'DatumVyplaceniKomiseDataGridViewTextBoxColumn
        '
        DatumVyplaceniKomiseDataGridViewTextBoxColumn.DataPropertyName = "DatumVyplaceniKomise"
        DatumVyplaceniKomiseDataGridViewTextBoxColumn.HeaderText = "Datum vyplacení"
        DatumVyplaceniKomiseDataGridViewTextBoxColumn.Name = "DatumVyplaceniKomiseDataGridViewTextBoxColumn"
        DatumVyplaceniKomiseDataGridViewTextBoxColumn.ReadOnly = True
        DatumVyplaceniKomiseDataGridViewTextBoxColumn.Width = 70
        '
        'PredmetKomiseDataGridViewTextBoxColumn
        '
        PredmetKomiseDataGridViewTextBoxColumn.DataPropertyName = "PredmetKomise"
        PredmetKomiseDataGridViewTextBoxColumn.HeaderText = "Předmět"
        PredmetKomiseDataGridViewTextBoxColumn.Name = "PredmetKomiseDataGridViewTextBoxColumn"
        PredmetKomiseDataGridViewTextBoxColumn.ReadOnly = True
        PredmetKomiseDataGridViewTextBoxColumn.Width = 80
        '
        'SkupinyDataGridViewTextBoxColumn1
        '
        SkupinyDataGridViewTextBoxColumn1.DataPropertyName = "Skupiny"
        SkupinyDataGridViewTextBoxColumn1.HeaderText = "Skupina"
        SkupinyDataGridViewTextBoxColumn1.Name = "SkupinyDataGridViewTextBoxColumn1"
        SkupinyDataGridViewTextBoxColumn1.ReadOnly = True
        SkupinyDataGridViewTextBoxColumn1.Width = 60
        '
        'NakupKomiseDataGridViewTextBoxColumn
        '
        NakupKomiseDataGridViewTextBoxColumn.DataPropertyName = "NakupKomise"
        DataGridViewCellStyle260.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle260.Format = "C0"
        DataGridViewCellStyle260.NullValue = Nothing
        NakupKomiseDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle260
        NakupKomiseDataGridViewTextBoxColumn.HeaderText = "Čáskta komitenta"
        NakupKomiseDataGridViewTextBoxColumn.Name = "NakupKomiseDataGridViewTextBoxColumn"
        NakupKomiseDataGridViewTextBoxColumn.ReadOnly = True
        NakupKomiseDataGridViewTextBoxColumn.Width = 70
        '
        'RabatKomiseDataGridViewTextBoxColumn
        '
        RabatKomiseDataGridViewTextBoxColumn.DataPropertyName = "RabatKomise"
        DataGridViewCellStyle261.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle261.Format = "C0"
        RabatKomiseDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle261
        RabatKomiseDataGridViewTextBoxColumn.HeaderText = "Provize"
        RabatKomiseDataGridViewTextBoxColumn.Name = "RabatKomiseDataGridViewTextBoxColumn"
        RabatKomiseDataGridViewTextBoxColumn.ReadOnly = True
        RabatKomiseDataGridViewTextBoxColumn.Width = 70
        '
        'ProdejKomiseDataGridViewTextBoxColumn
        '
        ProdejKomiseDataGridViewTextBoxColumn.DataPropertyName = "ProdejKomise"
        DataGridViewCellStyle262.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle262.Format = "C0"
        ProdejKomiseDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle262
        ProdejKomiseDataGridViewTextBoxColumn.HeaderText = "Prodej"
        ProdejKomiseDataGridViewTextBoxColumn.Name = "ProdejKomiseDataGridViewTextBoxColumn"
        ProdejKomiseDataGridViewTextBoxColumn.ReadOnly = True
        ProdejKomiseDataGridViewTextBoxColumn.Width = 70
        '
        'PrijmeniAdresarDataGridViewTextBoxColumn1
        '
        PrijmeniAdresarDataGridViewTextBoxColumn1.DataPropertyName = "PrijmeniAdresar"
        PrijmeniAdresarDataGridViewTextBoxColumn1.HeaderText = "Přijmení"
        PrijmeniAdresarDataGridViewTextBoxColumn1.Name = "PrijmeniAdresarDataGridViewTextBoxColumn1"
        PrijmeniAdresarDataGridViewTextBoxColumn1.ReadOnly = True
        PrijmeniAdresarDataGridViewTextBoxColumn1.Width = 70
        '
        'JmenoAdresarDataGridViewTextBoxColumn1
        '
        JmenoAdresarDataGridViewTextBoxColumn1.DataPropertyName = "JmenoAdresar"
        JmenoAdresarDataGridViewTextBoxColumn1.HeaderText = "Jméno"
        JmenoAdresarDataGridViewTextBoxColumn1.Name = "JmenoAdresarDataGridViewTextBoxColumn1"
        JmenoAdresarDataGridViewTextBoxColumn1.ReadOnly = True
        JmenoAdresarDataGridViewTextBoxColumn1.Width = 60
        '
        'DadumZruseniKomiseDataGridViewTextBoxColumn
        '
        DadumZruseniKomiseDataGridViewTextBoxColumn.DataPropertyName = "DadumZruseniKomise"
        DadumZruseniKomiseDataGridViewTextBoxColumn.HeaderText = "Dadum zrušení"
        DadumZruseniKomiseDataGridViewTextBoxColumn.Name = "DadumZruseniKomiseDataGridViewTextBoxColumn"
        DadumZruseniKomiseDataGridViewTextBoxColumn.ReadOnly = True
        DadumZruseniKomiseDataGridViewTextBoxColumn.Width = 60
        '
        'DatumReklamaceKomiseDataGridViewTextBoxColumn
        '
        DatumReklamaceKomiseDataGridViewTextBoxColumn.DataPropertyName = "DatumReklamaceKomise"
        DatumReklamaceKomiseDataGridViewTextBoxColumn.HeaderText = "Datum reklamace"
        DatumReklamaceKomiseDataGridViewTextBoxColumn.Name = "DatumReklamaceKomiseDataGridViewTextBoxColumn"
        DatumReklamaceKomiseDataGridViewTextBoxColumn.ReadOnly = True
        DatumReklamaceKomiseDataGridViewTextBoxColumn.Width = 60
        '
        'DatumPrevoduKomiseDataGridViewTextBoxColumn
        '
        DatumPrevoduKomiseDataGridViewTextBoxColumn.DataPropertyName = "DatumPrevoduKomise"
        DatumPrevoduKomiseDataGridViewTextBoxColumn.HeaderText = "Datum převodu"
        DatumPrevoduKomiseDataGridViewTextBoxColumn.Name = "DatumPrevoduKomiseDataGridViewTextBoxColumn"
        DatumPrevoduKomiseDataGridViewTextBoxColumn.ReadOnly = True
        DatumPrevoduKomiseDataGridViewTextBoxColumn.Width = 60
        '
        'PoznamkaKomiseDataGridViewTextBoxColumn
        '
        PoznamkaKomiseDataGridViewTextBoxColumn.DataPropertyName = "PoznamkaKomise"
        PoznamkaKomiseDataGridViewTextBoxColumn.HeaderText = "Poznámka"
        PoznamkaKomiseDataGridViewTextBoxColumn.Name = "PoznamkaKomiseDataGridViewTextBoxColumn"
        PoznamkaKomiseDataGridViewTextBoxColumn.ReadOnly = True
        PoznamkaKomiseDataGridViewTextBoxColumn.Width = 80
        '
        'GramuKomiseDataGridViewTextBoxColumn
        '
        GramuKomiseDataGridViewTextBoxColumn.DataPropertyName = "GramuKomise"
        GramuKomiseDataGridViewTextBoxColumn.HeaderText = "Gramů"
        GramuKomiseDataGridViewTextBoxColumn.Name = "GramuKomiseDataGridViewTextBoxColumn"
        GramuKomiseDataGridViewTextBoxColumn.ReadOnly = True
        GramuKomiseDataGridViewTextBoxColumn.Width = 50
        '
        'KcZaGramKomiseDataGridViewTextBoxColumn
        '
        KcZaGramKomiseDataGridViewTextBoxColumn.DataPropertyName = "KcZaGramKomise"
        DataGridViewCellStyle263.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle263.Format = "C0"
        KcZaGramKomiseDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle263
        KcZaGramKomiseDataGridViewTextBoxColumn.HeaderText = "Kč/g"
        KcZaGramKomiseDataGridViewTextBoxColumn.Name = "KcZaGramKomiseDataGridViewTextBoxColumn"
        KcZaGramKomiseDataGridViewTextBoxColumn.ReadOnly = True
        KcZaGramKomiseDataGridViewTextBoxColumn.Width = 50
        '
        'RyzostKomiseDataGridViewTextBoxColumn
        '
        RyzostKomiseDataGridViewTextBoxColumn.DataPropertyName = "RyzostKomise"
        RyzostKomiseDataGridViewTextBoxColumn.HeaderText = "Ryzost"
        RyzostKomiseDataGridViewTextBoxColumn.Name = "RyzostKomiseDataGridViewTextBoxColumn"
        RyzostKomiseDataGridViewTextBoxColumn.ReadOnly = True
        RyzostKomiseDataGridViewTextBoxColumn.Width = 60
        '
        'UctovalKomiseDataGridViewTextBoxColumn
        '
        UctovalKomiseDataGridViewTextBoxColumn.DataPropertyName = "UctovalKomise"
        UctovalKomiseDataGridViewTextBoxColumn.HeaderText = "Účtoval"
        UctovalKomiseDataGridViewTextBoxColumn.Name = "UctovalKomiseDataGridViewTextBoxColumn"
        UctovalKomiseDataGridViewTextBoxColumn.ReadOnly = True
        UctovalKomiseDataGridViewTextBoxColumn.Width = 70
        '
        'DnuKomiseDataGridViewTextBoxColumn
        '
        DnuKomiseDataGridViewTextBoxColumn.DataPropertyName = "DnuKomise"
        DnuKomiseDataGridViewTextBoxColumn.HeaderText = "Dnů"
        DnuKomiseDataGridViewTextBoxColumn.Name = "DnuKomiseDataGridViewTextBoxColumn"
        DnuKomiseDataGridViewTextBoxColumn.ReadOnly = True
        DnuKomiseDataGridViewTextBoxColumn.Width = 40
        '
        'KomiseBindingSource
        '
        Me.KomiseBindingSource.DataMember = "Komise"
        Me.KomiseBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'SplitContainer3
        '
        SplitContainer3.BackColor = System.Drawing.SystemColors.Control
        SplitContainer3.Dock = System.Windows.Forms.DockStyle.Top
        SplitContainer3.Location = New System.Drawing.Point(0, 0)
        SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        SplitContainer3.Panel1.AutoScroll = True
        SplitContainer3.Panel1.BackColor = System.Drawing.SystemColors.Control
        SplitContainer3.Panel1.Controls.Add(tlVraceniKomise)
        SplitContainer3.Panel1.Controls.Add(tlReklamovatKomise)
        SplitContainer3.Panel1.Controls.Add(tlNahledKomise)
        SplitContainer3.Panel1.Controls.Add(tlProdejKomise)
        SplitContainer3.Panel1.Controls.Add(tlNovaKomise)
        '
        'SplitContainer3.Panel2
        '
        SplitContainer3.Panel2.AutoScroll = True
        SplitContainer3.Panel2Collapsed = True
        SplitContainer3.Size = New System.Drawing.Size(776, 44)
        SplitContainer3.SplitterDistance = 340
        SplitContainer3.TabIndex = 1243
        '
        'tlVraceniKomise
        '
        tlVraceniKomise.BackColor = System.Drawing.SystemColors.Control
        tlVraceniKomise.FlatStyle = System.Windows.Forms.FlatStyle.System
        tlVraceniKomise.Location = New System.Drawing.Point(258, 7)
        tlVraceniKomise.Name = "tlVraceniKomise"
        tlVraceniKomise.Size = New System.Drawing.Size(91, 30)
        tlVraceniKomise.TabIndex = 1271
        tlVraceniKomise.Text = "Vrácení majiteli"
        tlVraceniKomise.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        tlVraceniKomise.UseVisualStyleBackColor = False
        '
        'tlReklamovatKomise
        '
        tlReklamovatKomise.BackColor = System.Drawing.SystemColors.Control
        tlReklamovatKomise.FlatStyle = System.Windows.Forms.FlatStyle.System
        tlReklamovatKomise.Location = New System.Drawing.Point(182, 7)
        tlReklamovatKomise.Name = "tlReklamovatKomise"
        tlReklamovatKomise.Size = New System.Drawing.Size(70, 30)
        tlReklamovatKomise.TabIndex = 1270
        tlReklamovatKomise.Text = "Reklamace"
        tlReklamovatKomise.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        tlReklamovatKomise.UseVisualStyleBackColor = False
        '
        'tlNahledKomise
        '
        tlNahledKomise.BackColor = System.Drawing.SystemColors.Control
        tlNahledKomise.FlatStyle = System.Windows.Forms.FlatStyle.System
        tlNahledKomise.Location = New System.Drawing.Point(121, 7)
        tlNahledKomise.Name = "tlNahledKomise"
        tlNahledKomise.Size = New System.Drawing.Size(55, 30)
        tlNahledKomise.TabIndex = 1268
        tlNahledKomise.Text = "Náhled"
        tlNahledKomise.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        tlNahledKomise.UseVisualStyleBackColor = False
        '
        'tlProdejKomise
        '
        tlProdejKomise.BackColor = System.Drawing.SystemColors.Control
        tlProdejKomise.FlatStyle = System.Windows.Forms.FlatStyle.System
        tlProdejKomise.Location = New System.Drawing.Point(65, 7)
        tlProdejKomise.Name = "tlProdejKomise"
        tlProdejKomise.Size = New System.Drawing.Size(50, 30)
        tlProdejKomise.TabIndex = 1269
        tlProdejKomise.Text = "Prodej"
        tlProdejKomise.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        tlProdejKomise.UseVisualStyleBackColor = False
        '
        'tlNovaKomise
        '
        tlNovaKomise.BackColor = System.Drawing.SystemColors.Control
        tlNovaKomise.FlatStyle = System.Windows.Forms.FlatStyle.System
        tlNovaKomise.Location = New System.Drawing.Point(9, 7)
        tlNovaKomise.Name = "tlNovaKomise"
        tlNovaKomise.Size = New System.Drawing.Size(50, 30)
        tlNovaKomise.TabIndex = 1267
        tlNovaKomise.Text = "Příjem"
        tlNovaKomise.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        tlNovaKomise.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Panel3.BackColor = System.Drawing.SystemColors.Control
        Panel3.Controls.Add(Label40)
        Panel3.Controls.Add(Label41)
        Panel3.Controls.Add(Label35)
        Panel3.Controls.Add(Label36)
        Panel3.Controls.Add(Label37)
        Panel3.Controls.Add(Label38)
        Panel3.Controls.Add(Label39)
        Panel3.Controls.Add(Label42)
        Panel3.Controls.Add(Label43)
        Panel3.Controls.Add(Label44)
        Panel3.Controls.Add(Label45)
        Panel3.Controls.Add(Label46)
        Panel3.Controls.Add(Label47)
        Panel3.Controls.Add(Label48)
        Panel3.Controls.Add(KomiseFiltrovat)
        Panel3.Controls.Add(KomiseTisk)
        Panel3.Controls.Add(KDatumOd)
        Panel3.Controls.Add(KDatumDo)
        Panel3.Controls.Add(KObdobi)
        Panel3.Controls.Add(KUctoval)
        Panel3.Controls.Add(KStav)
        Panel3.Controls.Add(KVIP)
        Panel3.Controls.Add(KSkupina)
        Panel3.Controls.Add(KtSum2)
        Panel3.Controls.Add(KtSum)
        Panel3.Controls.Add(KomiseVamazFiltr)
        Panel3.Controls.Add(KPrijmeni)
        Panel3.Controls.Add(KRC)
        Panel3.Controls.Add(KPredmet)
        Panel3.Controls.Add(KSmluva)
        Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Panel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Panel3.Location = New System.Drawing.Point(0, 335)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(776, 148)
        Panel3.TabIndex = 1244
        '
        'Label40
        '
        Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label40.AutoSize = True
        Label40.BackColor = System.Drawing.SystemColors.Control
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Label40.Location = New System.Drawing.Point(564, 119)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(64, 13)
        Label40.TabIndex = 1292
        Label40.Text = "Výpis prodej"
        '
        'Label41
        '
        Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label41.AutoSize = True
        Label41.BackColor = System.Drawing.SystemColors.Control
        Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Label41.Location = New System.Drawing.Point(563, 93)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(65, 13)
        Label41.TabIndex = 1291
        Label41.Text = "Výpis nákup"
        '
        'Label35
        '
        Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label35.AutoSize = True
        Label35.BackColor = System.Drawing.SystemColors.Control
        Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label35.Location = New System.Drawing.Point(107, 16)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(74, 13)
        Label35.TabIndex = 1290
        Label35.Text = "Smlouva číslo"
        '
        'Label36
        '
        Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label36.AutoSize = True
        Label36.BackColor = System.Drawing.SystemColors.Control
        Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label36.Location = New System.Drawing.Point(360, 93)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(24, 13)
        Label36.TabIndex = 1289
        Label36.Text = "VIP"
        '
        'Label37
        '
        Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label37.AutoSize = True
        Label37.BackColor = System.Drawing.SystemColors.Control
        Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label37.Location = New System.Drawing.Point(338, 66)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(46, 13)
        Label37.TabIndex = 1288
        Label37.Text = "Skupina"
        '
        'Label38
        '
        Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label38.AutoSize = True
        Label38.BackColor = System.Drawing.SystemColors.Control
        Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label38.Location = New System.Drawing.Point(340, 40)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(44, 13)
        Label38.TabIndex = 1287
        Label38.Text = "Účtoval"
        '
        'Label39
        '
        Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label39.AutoSize = True
        Label39.BackColor = System.Drawing.SystemColors.Control
        Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label39.Location = New System.Drawing.Point(355, 16)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(29, 13)
        Label39.TabIndex = 1286
        Label39.Text = "Stav"
        '
        'Label42
        '
        Label42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label42.AutoSize = True
        Label42.BackColor = System.Drawing.SystemColors.Control
        Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label42.Location = New System.Drawing.Point(339, 119)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(45, 13)
        Label42.TabIndex = 1283
        Label42.Text = "Do data"
        '
        'Label43
        '
        Label43.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label43.AutoSize = True
        Label43.BackColor = System.Drawing.SystemColors.Control
        Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label43.Location = New System.Drawing.Point(136, 118)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(45, 13)
        Label43.TabIndex = 1282
        Label43.Text = "Od data"
        '
        'Label44
        '
        Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label44.AutoSize = True
        Label44.BackColor = System.Drawing.SystemColors.Control
        Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label44.Location = New System.Drawing.Point(134, 92)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(47, 13)
        Label44.TabIndex = 1281
        Label44.Text = "Předmět"
        '
        'Label45
        '
        Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label45.AutoSize = True
        Label45.BackColor = System.Drawing.SystemColors.Control
        Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label45.Location = New System.Drawing.Point(133, 66)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(48, 13)
        Label45.TabIndex = 1280
        Label45.Text = "Příjmení"
        '
        'Label46
        '
        Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label46.AutoSize = True
        Label46.BackColor = System.Drawing.SystemColors.Control
        Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label46.Location = New System.Drawing.Point(585, 14)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(43, 13)
        Label46.TabIndex = 1279
        Label46.Text = "Období"
        Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label47.AutoSize = True
        Label47.BackColor = System.Drawing.SystemColors.Control
        Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label47.Location = New System.Drawing.Point(116, 40)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(65, 13)
        Label47.TabIndex = 1277
        Label47.Text = "Rodné číslo"
        '
        'Label48
        '
        Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label48.AutoSize = True
        Label48.BackColor = System.Drawing.SystemColors.Control
        Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Label48.Location = New System.Drawing.Point(19, 20)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(45, 16)
        Label48.TabIndex = 1276
        Label48.Text = "FILTR"
        '
        'KomiseFiltrovat
        '
        KomiseFiltrovat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        KomiseFiltrovat.BackColor = System.Drawing.SystemColors.Control
        KomiseFiltrovat.FlatStyle = System.Windows.Forms.FlatStyle.System
        KomiseFiltrovat.ForeColor = System.Drawing.SystemColors.ControlText
        KomiseFiltrovat.Location = New System.Drawing.Point(16, 39)
        KomiseFiltrovat.Name = "KomiseFiltrovat"
        KomiseFiltrovat.Size = New System.Drawing.Size(50, 26)
        KomiseFiltrovat.TabIndex = 1275
        KomiseFiltrovat.Text = "OK"
        KomiseFiltrovat.UseVisualStyleBackColor = False
        '
        'KomiseTisk
        '
        KomiseTisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        KomiseTisk.BackColor = System.Drawing.SystemColors.Control
        KomiseTisk.FlatStyle = System.Windows.Forms.FlatStyle.System
        KomiseTisk.ForeColor = System.Drawing.SystemColors.ControlText
        KomiseTisk.Location = New System.Drawing.Point(16, 103)
        KomiseTisk.Name = "KomiseTisk"
        KomiseTisk.Size = New System.Drawing.Size(50, 26)
        KomiseTisk.TabIndex = 1261
        KomiseTisk.Text = "Tisk"
        KomiseTisk.UseVisualStyleBackColor = False
        '
        'KDatumOd
        '
        KDatumOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        KDatumOd.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        KDatumOd.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(50, Byte), Integer))
        KDatumOd.CalendarTitleForeColor = System.Drawing.Color.Silver
        KDatumOd.Location = New System.Drawing.Point(187, 115)
        KDatumOd.Name = "KDatumOd"
        KDatumOd.Size = New System.Drawing.Size(133, 20)
        KDatumOd.TabIndex = 1274
        KDatumOd.Value = New Date(2011, 4, 30, 0, 0, 0, 0)
        '
        'KDatumDo
        '
        KDatumDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        KDatumDo.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        KDatumDo.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(50, Byte), Integer))
        KDatumDo.CalendarTitleForeColor = System.Drawing.Color.Silver
        KDatumDo.Location = New System.Drawing.Point(390, 116)
        KDatumDo.Name = "KDatumDo"
        KDatumDo.Size = New System.Drawing.Size(140, 20)
        KDatumDo.TabIndex = 1273
        KDatumDo.Value = New Date(2011, 4, 30, 0, 0, 0, 0)
        '
        'KObdobi
        '
        KObdobi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        KObdobi.BackColor = System.Drawing.SystemColors.Window
        KObdobi.FlatStyle = System.Windows.Forms.FlatStyle.System
        KObdobi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        KObdobi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        KObdobi.FormattingEnabled = True
        KObdobi.Items.AddRange(New Object() {"Den", "Týden", "Měsíc", "Dva měsíce", "Pololetí", "Rok"})
        KObdobi.Location = New System.Drawing.Point(634, 10)
        KObdobi.Name = "KObdobi"
        KObdobi.Size = New System.Drawing.Size(128, 21)
        KObdobi.TabIndex = 1272
        '
        'KUctoval
        '
        KUctoval.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        KUctoval.BackColor = System.Drawing.SystemColors.Window
        KUctoval.DataSource = Me.OpravneniBindingSource
        KUctoval.DisplayMember = "Jmeno"
        KUctoval.FlatStyle = System.Windows.Forms.FlatStyle.System
    End Sub

End Class
