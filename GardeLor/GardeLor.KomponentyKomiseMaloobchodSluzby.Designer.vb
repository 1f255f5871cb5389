Partial Class HlavniOkno
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'KUctoval
        '
        Me.KUctoval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KUctoval.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KUctoval.FormattingEnabled = True
        Me.KUctoval.Location = New System.Drawing.Point(390, 37)
        Me.KUctoval.Name = "KUctoval"
        Me.KUctoval.Size = New System.Drawing.Size(140, 21)
        Me.KUctoval.TabIndex = 1271
        Me.KUctoval.ValueMember = "ID"
        '
        'KStav
        '
        Me.KStav.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KStav.BackColor = System.Drawing.SystemColors.Window
        Me.KStav.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.KStav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KStav.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KStav.FormattingEnabled = True
        Me.KStav.Items.AddRange(New Object() {"Skladem", "Prodáno", "V reklamační lhůtě", "Vrácení zboží", "Zrušeno"})
        Me.KStav.Location = New System.Drawing.Point(390, 11)
        Me.KStav.Name = "KStav"
        Me.KStav.Size = New System.Drawing.Size(140, 21)
        Me.KStav.TabIndex = 1270
        '
        'KVIP
        '
        Me.KVIP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVIP.BackColor = System.Drawing.SystemColors.Window
        Me.KVIP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.KVIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KVIP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KVIP.FormattingEnabled = True
        Me.KVIP.Items.AddRange(New Object() {"Ano", "Ne"})
        Me.KVIP.Location = New System.Drawing.Point(390, 89)
        Me.KVIP.Name = "KVIP"
        Me.KVIP.Size = New System.Drawing.Size(140, 21)
        Me.KVIP.TabIndex = 1269
        '
        'KSkupina
        '
        Me.KSkupina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KSkupina.BackColor = System.Drawing.SystemColors.Window
        Me.KSkupina.DataSource = Me.SkupinyBindingSource
        Me.KSkupina.DisplayMember = "Skupiny"
        Me.KSkupina.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.KSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KSkupina.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KSkupina.FormattingEnabled = True
        Me.KSkupina.Location = New System.Drawing.Point(390, 63)
        Me.KSkupina.Name = "KSkupina"
        Me.KSkupina.Size = New System.Drawing.Size(140, 21)
        Me.KSkupina.TabIndex = 1268
        Me.KSkupina.ValueMember = "ID-Skupin"
        '
        'KtSum2
        '
        Me.KtSum2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KtSum2.BackColor = System.Drawing.SystemColors.Control
        Me.KtSum2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KtSum2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KtSum2.Location = New System.Drawing.Point(634, 116)
        Me.KtSum2.Multiline = True
        Me.KtSum2.Name = "KtSum2"
        Me.KtSum2.ReadOnly = True
        Me.KtSum2.Size = New System.Drawing.Size(128, 20)
        Me.KtSum2.TabIndex = 1257
        Me.KtSum2.TabStop = False
        Me.KtSum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KtSum
        '
        Me.KtSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KtSum.BackColor = System.Drawing.SystemColors.Control
        Me.KtSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KtSum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KtSum.Location = New System.Drawing.Point(634, 90)
        Me.KtSum.Multiline = True
        Me.KtSum.Name = "KtSum"
        Me.KtSum.ReadOnly = True
        Me.KtSum.Size = New System.Drawing.Size(128, 20)
        Me.KtSum.TabIndex = 1256
        Me.KtSum.TabStop = False
        Me.KtSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KomiseVamazFiltr
        '
        Me.KomiseVamazFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KomiseVamazFiltr.BackColor = System.Drawing.SystemColors.Control
        Me.KomiseVamazFiltr.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.KomiseVamazFiltr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KomiseVamazFiltr.Location = New System.Drawing.Point(16, 71)
        Me.KomiseVamazFiltr.Name = "KomiseVamazFiltr"
        Me.KomiseVamazFiltr.Size = New System.Drawing.Size(50, 26)
        Me.KomiseVamazFiltr.TabIndex = 1265
        Me.KomiseVamazFiltr.Text = "X"
        Me.KomiseVamazFiltr.UseVisualStyleBackColor = False
        '
        'KPrijmeni
        '
        Me.KPrijmeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KPrijmeni.BackColor = System.Drawing.SystemColors.Window
        Me.KPrijmeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KPrijmeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KPrijmeni.Location = New System.Drawing.Point(187, 63)
        Me.KPrijmeni.Name = "KPrijmeni"
        Me.KPrijmeni.Size = New System.Drawing.Size(133, 20)
        Me.KPrijmeni.TabIndex = 4
        Me.KPrijmeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KRC
        '
        Me.KRC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KRC.BackColor = System.Drawing.SystemColors.Window
        Me.KRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KRC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KRC.Location = New System.Drawing.Point(187, 37)
        Me.KRC.Name = "KRC"
        Me.KRC.Size = New System.Drawing.Size(133, 20)
        Me.KRC.TabIndex = 1248
        Me.KRC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KPredmet
        '
        Me.KPredmet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KPredmet.BackColor = System.Drawing.SystemColors.Window
        Me.KPredmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KPredmet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KPredmet.Location = New System.Drawing.Point(187, 89)
        Me.KPredmet.Name = "KPredmet"
        Me.KPredmet.Size = New System.Drawing.Size(133, 20)
        Me.KPredmet.TabIndex = 1252
        Me.KPredmet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KSmluva
        '
        Me.KSmluva.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KSmluva.BackColor = System.Drawing.SystemColors.Window
        Me.KSmluva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KSmluva.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KSmluva.Location = New System.Drawing.Point(187, 11)
        Me.KSmluva.Name = "KSmluva"
        Me.KSmluva.Size = New System.Drawing.Size(133, 20)
        Me.KSmluva.TabIndex = 5
        Me.KSmluva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabNMal
        '
        Me.TabNMal.Controls.Add(Me.TableLayoutPanel13)
        Me.TabNMal.Controls.Add(Me.SplitContainer4)
        Me.TabNMal.Location = New System.Drawing.Point(4, 22)
        Me.TabNMal.Name = "TabNMal"
        Me.TabNMal.Size = New System.Drawing.Size(776, 483)
        Me.TabNMal.TabIndex = 7
        Me.TabNMal.Text = "Maloobchod"
        Me.TabNMal.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.AutoScroll = True
        Me.TableLayoutPanel13.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel13.ColumnCount = 5
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 390.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 380.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.Panel24, 3, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Panel5, 1, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(0, 44)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(776, 439)
        Me.TableLayoutPanel13.TabIndex = 1418
        '
        'Panel24
        '
        Me.Panel24.AutoScroll = True
        Me.Panel24.BackColor = System.Drawing.SystemColors.Control
        Me.Panel24.Controls.Add(Me.Panel7)
        Me.Panel24.Controls.Add(Me.DataGridView4)
        Me.Panel24.Controls.Add(Me.Panel9)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel24.Location = New System.Drawing.Point(399, 3)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(374, 433)
        Me.Panel24.TabIndex = 0
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.Control
        Me.Panel7.Controls.Add(Me.tlZrusit)
        Me.Panel7.Controls.Add(Me.t0)
        Me.Panel7.Controls.Add(Me.t2000)
        Me.Panel7.Controls.Add(Me.tVratit)
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Controls.Add(Me.tl200)
        Me.Panel7.Controls.Add(Me.tl500)
        Me.Panel7.Controls.Add(Me.tl1000)
        Me.Panel7.Controls.Add(Me.tl50)
        Me.Panel7.Controls.Add(Me.tl100)
        Me.Panel7.Controls.Add(Me.ChDokladMal)
        Me.Panel7.Controls.Add(Me.Label51)
        Me.Panel7.Controls.Add(Me.tZaplatitMal)
        Me.Panel7.Controls.Add(Me.ProdatMal)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel7.Location = New System.Drawing.Point(0, 245)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(374, 188)
        Me.Panel7.TabIndex = 1263
        '
        'tlZrusit
        '
        Me.tlZrusit.BackColor = System.Drawing.SystemColors.Control
        Me.tlZrusit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlZrusit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tlZrusit.Location = New System.Drawing.Point(10, 11)
        Me.tlZrusit.Name = "tlZrusit"
        Me.tlZrusit.Size = New System.Drawing.Size(90, 26)
        Me.tlZrusit.TabIndex = 1301
        Me.tlZrusit.Text = "Zrušit výběr"
        Me.tlZrusit.UseVisualStyleBackColor = False
        '
        't0
        '
        Me.t0.Location = New System.Drawing.Point(178, 62)
        Me.t0.Name = "t0"
        Me.t0.Size = New System.Drawing.Size(39, 29)
        Me.t0.TabIndex = 1300
        Me.t0.Text = "0"
        Me.t0.UseVisualStyleBackColor = True
        '
        't2000
        '
        Me.t2000.Location = New System.Drawing.Point(313, 80)
        Me.t2000.Name = "t2000"
        Me.t2000.Size = New System.Drawing.Size(39, 29)
        Me.t2000.TabIndex = 1299
        Me.t2000.Text = "2000"
        Me.t2000.UseVisualStyleBackColor = True
        '
        'tVratit
        '
        Me.tVratit.Location = New System.Drawing.Point(225, 120)
        Me.tVratit.Name = "tVratit"
        Me.tVratit.ReadOnly = True
        Me.tVratit.Size = New System.Drawing.Size(123, 20)
        Me.tVratit.TabIndex = 1297
        Me.tVratit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(188, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 1296
        Me.Label5.Text = "Vrátit"
        '
        'tl200
        '
        Me.tl200.Location = New System.Drawing.Point(313, 45)
        Me.tl200.Name = "tl200"
        Me.tl200.Size = New System.Drawing.Size(39, 29)
        Me.tl200.TabIndex = 1295
        Me.tl200.Text = "200"
        Me.tl200.UseVisualStyleBackColor = True
        '
        'tl500
        '
        Me.tl500.Location = New System.Drawing.Point(223, 80)
        Me.tl500.Name = "tl500"
        Me.tl500.Size = New System.Drawing.Size(39, 29)
        Me.tl500.TabIndex = 1294
        Me.tl500.Text = "500"
        Me.tl500.UseVisualStyleBackColor = True
        '
        'tl1000
        '
        Me.tl1000.Location = New System.Drawing.Point(268, 80)
        Me.tl1000.Name = "tl1000"
        Me.tl1000.Size = New System.Drawing.Size(39, 29)
        Me.tl1000.TabIndex = 1293
        Me.tl1000.Text = "1000"
        Me.tl1000.UseVisualStyleBackColor = True
        '
        'tl50
        '
        Me.tl50.Location = New System.Drawing.Point(223, 45)
        Me.tl50.Name = "tl50"
        Me.tl50.Size = New System.Drawing.Size(39, 29)
        Me.tl50.TabIndex = 1292
        Me.tl50.Text = "50"
        Me.tl50.UseVisualStyleBackColor = True
        '
        'tl100
        '
        Me.tl100.Location = New System.Drawing.Point(268, 45)
        Me.tl100.Name = "tl100"
        Me.tl100.Size = New System.Drawing.Size(39, 29)
        Me.tl100.TabIndex = 1291
        Me.tl100.Text = "100"
        Me.tl100.UseVisualStyleBackColor = True
        '
        'ChDokladMal
        '
        Me.ChDokladMal.AutoSize = True
        Me.ChDokladMal.Checked = True
        Me.ChDokladMal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChDokladMal.Location = New System.Drawing.Point(199, 151)
        Me.ChDokladMal.Name = "ChDokladMal"
        Me.ChDokladMal.Size = New System.Drawing.Size(87, 17)
        Me.ChDokladMal.TabIndex = 1287
        Me.ChDokladMal.Text = "Tisk dokladu"
        Me.ChDokladMal.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(177, 20)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(42, 13)
        Me.Label51.TabIndex = 1286
        Me.Label51.Text = "Zaplatit"
        '
        'tZaplatitMal
        '
        Me.tZaplatitMal.BackColor = System.Drawing.SystemColors.Window
        Me.tZaplatitMal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodKosik1BindingSource, "CelkemKosik1", True))
        Me.tZaplatitMal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tZaplatitMal.Location = New System.Drawing.Point(225, 17)
        Me.tZaplatitMal.Name = "tZaplatitMal"
        Me.tZaplatitMal.ReadOnly = True
        Me.tZaplatitMal.Size = New System.Drawing.Size(124, 20)
        Me.tZaplatitMal.TabIndex = 1285
        Me.tZaplatitMal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaloobchodKosik1BindingSource
        '
        Me.MaloobchodKosik1BindingSource.DataMember = "MaloobchodKosik1"
        Me.MaloobchodKosik1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ProdatMal
        '
        Me.ProdatMal.BackColor = System.Drawing.SystemColors.Control
        Me.ProdatMal.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ProdatMal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ProdatMal.Location = New System.Drawing.Point(288, 146)
        Me.ProdatMal.Name = "ProdatMal"
        Me.ProdatMal.Size = New System.Drawing.Size(60, 26)
        Me.ProdatMal.TabIndex = 1284
        Me.ProdatMal.Text = "Prodat"
        Me.ProdatMal.UseVisualStyleBackColor = False
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDKosikDataGridViewTextBoxColumn, Me.NazevKosikDataGridViewTextBoxColumn, Me.KsKosikDataGridViewTextBoxColumn, Me.ZaKsKosikDataGridViewTextBoxColumn, Me.CelkemKosikDataGridViewTextBoxColumn})
        Me.DataGridView4.DataSource = Me.MaloobchodKosikBindingSource
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView4.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView4.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView4.Location = New System.Drawing.Point(0, 58)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView4.RowHeadersWidth = 20
        Me.DataGridView4.Size = New System.Drawing.Size(374, 187)
        Me.DataGridView4.TabIndex = 1262
        '
        'IDKosikDataGridViewTextBoxColumn
        '
        Me.IDKosikDataGridViewTextBoxColumn.DataPropertyName = "ID-Kosik"
        Me.IDKosikDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDKosikDataGridViewTextBoxColumn.Name = "IDKosikDataGridViewTextBoxColumn"
        Me.IDKosikDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDKosikDataGridViewTextBoxColumn.Width = 30
        '
        'NazevKosikDataGridViewTextBoxColumn
        '
        Me.NazevKosikDataGridViewTextBoxColumn.DataPropertyName = "NazevKosik"
        Me.NazevKosikDataGridViewTextBoxColumn.HeaderText = "Zboží"
        Me.NazevKosikDataGridViewTextBoxColumn.Name = "NazevKosikDataGridViewTextBoxColumn"
        Me.NazevKosikDataGridViewTextBoxColumn.ReadOnly = True
        Me.NazevKosikDataGridViewTextBoxColumn.Width = 125
        '
        'KsKosikDataGridViewTextBoxColumn
        '
        Me.KsKosikDataGridViewTextBoxColumn.DataPropertyName = "KsKosik"
        Me.KsKosikDataGridViewTextBoxColumn.HeaderText = "Ks"
        Me.KsKosikDataGridViewTextBoxColumn.Name = "KsKosikDataGridViewTextBoxColumn"
        Me.KsKosikDataGridViewTextBoxColumn.ReadOnly = True
        Me.KsKosikDataGridViewTextBoxColumn.Width = 30
        '
        'ZaKsKosikDataGridViewTextBoxColumn
        '
        Me.ZaKsKosikDataGridViewTextBoxColumn.DataPropertyName = "ZaKsKosik"
        Me.ZaKsKosikDataGridViewTextBoxColumn.HeaderText = "Kč/Ks"
        Me.ZaKsKosikDataGridViewTextBoxColumn.Name = "ZaKsKosikDataGridViewTextBoxColumn"
        Me.ZaKsKosikDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZaKsKosikDataGridViewTextBoxColumn.Width = 70
        '
        'CelkemKosikDataGridViewTextBoxColumn
        '
        Me.CelkemKosikDataGridViewTextBoxColumn.DataPropertyName = "CelkemKosik"
        Me.CelkemKosikDataGridViewTextBoxColumn.HeaderText = "Celkem"
        Me.CelkemKosikDataGridViewTextBoxColumn.Name = "CelkemKosikDataGridViewTextBoxColumn"
        Me.CelkemKosikDataGridViewTextBoxColumn.ReadOnly = True
        Me.CelkemKosikDataGridViewTextBoxColumn.Width = 80
        '
        'MaloobchodKosikBindingSource
        '
        Me.MaloobchodKosikBindingSource.DataMember = "MaloobchodKosik"
        Me.MaloobchodKosikBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.Control
        Me.Panel9.Controls.Add(Me.tlOkMal)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(374, 58)
        Me.Panel9.TabIndex = 1264
        '
        'tlOkMal
        '
        Me.tlOkMal.BackColor = System.Drawing.SystemColors.Control
        Me.tlOkMal.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlOkMal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tlOkMal.Location = New System.Drawing.Point(10, 16)
        Me.tlOkMal.Name = "tlOkMal"
        Me.tlOkMal.Size = New System.Drawing.Size(100, 26)
        Me.tlOkMal.TabIndex = 1275
        Me.tlOkMal.Text = "Přidat do košíku"
        Me.tlOkMal.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.DataGridView3)
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Controls.Add(Me.Panel4)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(6, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(384, 433)
        Me.Panel5.TabIndex = 1
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PredmetMalDataGridViewTextBoxColumn, Me.NazevDataGridViewTextBoxColumn, Me.KusuMal1, Me.ProdejMalSPDH})
        Me.DataGridView3.DataSource = Me.MaloobchodBindingSource
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(0, 58)
        Me.DataGridView3.Name = "DataGridView3"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView3.RowHeadersWidth = 20
        Me.DataGridView3.Size = New System.Drawing.Size(384, 359)
        Me.DataGridView3.TabIndex = 1248
        '
        'PredmetMalDataGridViewTextBoxColumn
        '
        Me.PredmetMalDataGridViewTextBoxColumn.DataPropertyName = "PredmetMal"
        Me.PredmetMalDataGridViewTextBoxColumn.HeaderText = "Zboží"
        Me.PredmetMalDataGridViewTextBoxColumn.Name = "PredmetMalDataGridViewTextBoxColumn"
        Me.PredmetMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.PredmetMalDataGridViewTextBoxColumn.Width = 135
        '
        'NazevDataGridViewTextBoxColumn
        '
        Me.NazevDataGridViewTextBoxColumn.DataPropertyName = "Nazev"
        Me.NazevDataGridViewTextBoxColumn.HeaderText = "Skupina"
        Me.NazevDataGridViewTextBoxColumn.Name = "NazevDataGridViewTextBoxColumn"
        Me.NazevDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KusuMal1
        '
        Me.KusuMal1.DataPropertyName = "KusuMal1"
        Me.KusuMal1.HeaderText = "Ks"
        Me.KusuMal1.Name = "KusuMal1"
        Me.KusuMal1.ReadOnly = True
        Me.KusuMal1.Width = 30
        '
        'ProdejMalSPDH
        '
        Me.ProdejMalSPDH.DataPropertyName = "ProdejMalSPDH"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "C2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.ProdejMalSPDH.DefaultCellStyle = DataGridViewCellStyle18
        Me.ProdejMalSPDH.HeaderText = "Prodej"
        Me.ProdejMalSPDH.Name = "ProdejMalSPDH"
        Me.ProdejMalSPDH.ReadOnly = True
        Me.ProdejMalSPDH.Width = 80
        '
        'MaloobchodBindingSource
        '
        Me.MaloobchodBindingSource.DataMember = "Maloobchod"
        Me.MaloobchodBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.Control
        Me.Panel8.Controls.Add(Me.Label52)
        Me.Panel8.Controls.Add(Me.tKs)
        Me.Panel8.Controls.Add(Me.Label50)
        Me.Panel8.Controls.Add(Me.tEanMal)
        Me.Panel8.Controls.Add(Me.Label55)
        Me.Panel8.Controls.Add(Me.Label60)
        Me.Panel8.Controls.Add(Me.tNazevMal)
        Me.Panel8.Controls.Add(Me.cSkupinaMal)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(384, 58)
        Me.Panel8.TabIndex = 1264
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(10, 12)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(31, 13)
        Me.Label52.TabIndex = 1292
        Me.Label52.Text = "Kusů"
        '
        'tKs
        '
        Me.tKs.BackColor = System.Drawing.SystemColors.Window
        Me.tKs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tKs.Location = New System.Drawing.Point(10, 27)
        Me.tKs.Name = "tKs"
        Me.tKs.Size = New System.Drawing.Size(45, 20)
        Me.tKs.TabIndex = 1291
        Me.tKs.Text = "1"
        Me.tKs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(61, 12)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 13)
        Me.Label50.TabIndex = 1290
        Me.Label50.Text = "EAN"
        '
        'tEanMal
        '
        Me.tEanMal.BackColor = System.Drawing.SystemColors.Window
        Me.tEanMal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tEanMal.Location = New System.Drawing.Point(61, 27)
        Me.tEanMal.Name = "tEanMal"
        Me.tEanMal.Size = New System.Drawing.Size(100, 20)
        Me.tEanMal.TabIndex = 1289
        Me.tEanMal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(273, 11)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(46, 13)
        Me.Label55.TabIndex = 1288
        Me.Label55.Text = "Skupina"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.SystemColors.Control
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(167, 12)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(47, 13)
        Me.Label60.TabIndex = 1281
        Me.Label60.Text = "Předmět"
        '
        'tNazevMal
        '
        Me.tNazevMal.BackColor = System.Drawing.SystemColors.Window
        Me.tNazevMal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tNazevMal.Location = New System.Drawing.Point(167, 27)
        Me.tNazevMal.Name = "tNazevMal"
        Me.tNazevMal.Size = New System.Drawing.Size(100, 20)
        Me.tNazevMal.TabIndex = 1252
        Me.tNazevMal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cSkupinaMal
        '
        Me.cSkupinaMal.BackColor = System.Drawing.SystemColors.Window
        Me.cSkupinaMal.DataSource = Me.MaloobchodSkupinyBindingSource
        Me.cSkupinaMal.DisplayMember = "Nazev"
        Me.cSkupinaMal.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cSkupinaMal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cSkupinaMal.FormattingEnabled = True
        Me.cSkupinaMal.Location = New System.Drawing.Point(273, 27)
        Me.cSkupinaMal.Name = "cSkupinaMal"
        Me.cSkupinaMal.Size = New System.Drawing.Size(100, 21)
        Me.cSkupinaMal.TabIndex = 1268
        Me.cSkupinaMal.ValueMember = "ID-Skupiny"
        '
        'MaloobchodSkupinyBindingSource
        '
        Me.MaloobchodSkupinyBindingSource.DataMember = "MaloobchodSkupiny"
        Me.MaloobchodSkupinyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Panel4
        '
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 417)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(384, 16)
        Me.Panel4.TabIndex = 1265
        '
        'SplitContainer4
        '
        Me.SplitContainer4.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.AutoScroll = True
        Me.SplitContainer4.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer4.Panel1.Controls.Add(Me.tlNahledMal)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.AutoScroll = True
        Me.SplitContainer4.Panel2Collapsed = True
        Me.SplitContainer4.Size = New System.Drawing.Size(776, 44)
        Me.SplitContainer4.SplitterDistance = 183
        Me.SplitContainer4.TabIndex = 1246
        '
        'tlNahledMal
        '
        Me.tlNahledMal.BackColor = System.Drawing.SystemColors.Control
        Me.tlNahledMal.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlNahledMal.Location = New System.Drawing.Point(9, 7)
        Me.tlNahledMal.Name = "tlNahledMal"
        Me.tlNahledMal.Size = New System.Drawing.Size(55, 30)
        Me.tlNahledMal.TabIndex = 1268
        Me.tlNahledMal.Text = "Sklad"
        Me.tlNahledMal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlNahledMal.UseVisualStyleBackColor = False
        '
        'TabSluzby1
        '
        Me.TabSluzby1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.TabSluzby1.Controls.Add(Me.TableLayoutPanel1)
        Me.TabSluzby1.Controls.Add(Me.SplitContainer5)
        Me.TabSluzby1.Location = New System.Drawing.Point(4, 22)
        Me.TabSluzby1.Name = "TabSluzby1"
        Me.TabSluzby1.Size = New System.Drawing.Size(776, 483)
        Me.TabSluzby1.TabIndex = 14
        Me.TabSluzby1.Text = "Služby"
        Me.TabSluzby1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoScroll = True
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 390.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 380.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel13, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel10, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 44)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(776, 439)
        Me.TableLayoutPanel1.TabIndex = 1420
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.DataGridView6)
        Me.Panel13.Controls.Add(Me.Panel16)
        Me.Panel13.Controls.Add(Me.Panel15)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(6, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(384, 433)
        Me.Panel13.TabIndex = 1
        '
        'DataGridView6
        '
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.AllowUserToDeleteRows = False
        Me.DataGridView6.AutoGenerateColumns = False
        Me.DataGridView6.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView6.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NazevDataGridViewTextBoxColumn1, Me.ProduktDataGridViewTextBoxColumn, Me.CenaZaKsDataGridViewTextBoxColumn})
        Me.DataGridView6.DataSource = Me.SluzbySoupisBindingSource
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView6.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView6.Location = New System.Drawing.Point(0, 42)
        Me.DataGridView6.Name = "DataGridView6"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView6.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView6.RowHeadersWidth = 20
        Me.DataGridView6.Size = New System.Drawing.Size(384, 375)
        Me.DataGridView6.TabIndex = 1248
        '
        'NazevDataGridViewTextBoxColumn1
        '
        Me.NazevDataGridViewTextBoxColumn1.DataPropertyName = "Nazev"
        Me.NazevDataGridViewTextBoxColumn1.HeaderText = "Služba"
        Me.NazevDataGridViewTextBoxColumn1.Name = "NazevDataGridViewTextBoxColumn1"
        Me.NazevDataGridViewTextBoxColumn1.Width = 125
        '
        'ProduktDataGridViewTextBoxColumn
        '
        Me.ProduktDataGridViewTextBoxColumn.DataPropertyName = "Produkt"
        Me.ProduktDataGridViewTextBoxColumn.HeaderText = "Popis"
        Me.ProduktDataGridViewTextBoxColumn.Name = "ProduktDataGridViewTextBoxColumn"
        Me.ProduktDataGridViewTextBoxColumn.Width = 140
        '
        'CenaZaKsDataGridViewTextBoxColumn
        '
        Me.CenaZaKsDataGridViewTextBoxColumn.DataPropertyName = "Cena za ks"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "C0"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.CenaZaKsDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.CenaZaKsDataGridViewTextBoxColumn.HeaderText = "Za ks"
        Me.CenaZaKsDataGridViewTextBoxColumn.Name = "CenaZaKsDataGridViewTextBoxColumn"
        Me.CenaZaKsDataGridViewTextBoxColumn.Width = 80
        '
        'SluzbySoupisBindingSource
        '
        Me.SluzbySoupisBindingSource.DataMember = "SluzbySoupis"
        Me.SluzbySoupisBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.Control
        Me.Panel16.Controls.Add(Me.Label56)
        Me.Panel16.Controls.Add(Me.ComboBox2)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(384, 42)
        Me.Panel16.TabIndex = 1266
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(14, 14)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(39, 13)
        Me.Label56.TabIndex = 1281
        Me.Label56.Text = "Služba"
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox2.DataSource = Me.SluzbySoupis1BindingSource
        Me.ComboBox2.DisplayMember = "Nazev"
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(59, 11)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(138, 21)
        Me.ComboBox2.TabIndex = 1268
        Me.ComboBox2.ValueMember = "Nazev"
        '
        'SluzbySoupis1BindingSource
        '
        Me.SluzbySoupis1BindingSource.DataMember = "SluzbySoupis1"
        Me.SluzbySoupis1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Panel15
        '
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel15.Location = New System.Drawing.Point(0, 417)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(384, 16)
        Me.Panel15.TabIndex = 1265
        '
        'Panel10
        '
        Me.Panel10.AutoScroll = True
        Me.Panel10.BackColor = System.Drawing.SystemColors.Control
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.DataGridView5)
        Me.Panel10.Controls.Add(Me.Panel17)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(399, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(374, 433)
        Me.Panel10.TabIndex = 0
        '
        'Panel11
        '
        Me.Panel11.AutoScroll = True
        Me.Panel11.BackColor = System.Drawing.SystemColors.Control
        Me.Panel11.Controls.Add(Me.tlZrustSluzby)
        Me.Panel11.Controls.Add(Me.t0S)
        Me.Panel11.Controls.Add(Me.tl2000S)
        Me.Panel11.Controls.Add(Me.tVratiSluzby)
        Me.Panel11.Controls.Add(Me.Label34)
        Me.Panel11.Controls.Add(Me.tl200S)
        Me.Panel11.Controls.Add(Me.tl500S)
        Me.Panel11.Controls.Add(Me.tl1000S)
        Me.Panel11.Controls.Add(Me.tl50S)
        Me.Panel11.Controls.Add(Me.tl100S)
        Me.Panel11.Controls.Add(Me.ChDokladSluzby)
        Me.Panel11.Controls.Add(Me.Label49)
        Me.Panel11.Controls.Add(Me.tZaplatiSluzby)
        Me.Panel11.Controls.Add(Me.tlProdatSluzbu)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel11.Location = New System.Drawing.Point(0, 249)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(374, 184)
        Me.Panel11.TabIndex = 1263
        '
        'tlZrustSluzby
        '
        Me.tlZrustSluzby.BackColor = System.Drawing.SystemColors.Control
        Me.tlZrustSluzby.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlZrustSluzby.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tlZrustSluzby.Location = New System.Drawing.Point(10, 11)
        Me.tlZrustSluzby.Name = "tlZrustSluzby"
        Me.tlZrustSluzby.Size = New System.Drawing.Size(90, 26)
        Me.tlZrustSluzby.TabIndex = 1301
        Me.tlZrustSluzby.Text = "Zrušit výběr"
        Me.tlZrustSluzby.UseVisualStyleBackColor = False
        '
        't0S
        '
        Me.t0S.Location = New System.Drawing.Point(178, 62)
        Me.t0S.Name = "t0S"
        Me.t0S.Size = New System.Drawing.Size(39, 29)
        Me.t0S.TabIndex = 1300
        Me.t0S.Text = "0"
        Me.t0S.UseVisualStyleBackColor = True
        '
        'tl2000S
        '
        Me.tl2000S.Location = New System.Drawing.Point(313, 80)
        Me.tl2000S.Name = "tl2000S"
        Me.tl2000S.Size = New System.Drawing.Size(39, 29)
        Me.tl2000S.TabIndex = 1299
        Me.tl2000S.Text = "2000"
        Me.tl2000S.UseVisualStyleBackColor = True
        '
        'tVratiSluzby
        '
        Me.tVratiSluzby.Location = New System.Drawing.Point(225, 120)
        Me.tVratiSluzby.Name = "tVratiSluzby"
        Me.tVratiSluzby.ReadOnly = True
        Me.tVratiSluzby.Size = New System.Drawing.Size(123, 20)
        Me.tVratiSluzby.TabIndex = 1297
        Me.tVratiSluzby.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label34.Location = New System.Drawing.Point(188, 123)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(31, 13)
        Me.Label34.TabIndex = 1296
        Me.Label34.Text = "Vrátit"
        '
        'tl200S
        '
        Me.tl200S.Location = New System.Drawing.Point(313, 45)
        Me.tl200S.Name = "tl200S"
        Me.tl200S.Size = New System.Drawing.Size(39, 29)
        Me.tl200S.TabIndex = 1295
        Me.tl200S.Text = "200"
        Me.tl200S.UseVisualStyleBackColor = True
        '
        'tl500S
        '
        Me.tl500S.Location = New System.Drawing.Point(223, 80)
        Me.tl500S.Name = "tl500S"
        Me.tl500S.Size = New System.Drawing.Size(39, 29)
        Me.tl500S.TabIndex = 1294
        Me.tl500S.Text = "500"
        Me.tl500S.UseVisualStyleBackColor = True
        '
        'tl1000S
        '
        Me.tl1000S.Location = New System.Drawing.Point(268, 80)
        Me.tl1000S.Name = "tl1000S"
        Me.tl1000S.Size = New System.Drawing.Size(39, 29)
        Me.tl1000S.TabIndex = 1293
        Me.tl1000S.Text = "1000"
        Me.tl1000S.UseVisualStyleBackColor = True
        '
        'tl50S
        '
        Me.tl50S.Location = New System.Drawing.Point(223, 45)
        Me.tl50S.Name = "tl50S"
        Me.tl50S.Size = New System.Drawing.Size(39, 29)
        Me.tl50S.TabIndex = 1292
        Me.tl50S.Text = "50"
        Me.tl50S.UseVisualStyleBackColor = True
        '
        'tl100S
        '
        Me.tl100S.Location = New System.Drawing.Point(268, 45)
        Me.tl100S.Name = "tl100S"
        Me.tl100S.Size = New System.Drawing.Size(39, 29)
        Me.tl100S.TabIndex = 1291
        Me.tl100S.Text = "100"
        Me.tl100S.UseVisualStyleBackColor = True
        '
        'ChDokladSluzby
        '
        Me.ChDokladSluzby.AutoSize = True
        Me.ChDokladSluzby.Location = New System.Drawing.Point(199, 151)
        Me.ChDokladSluzby.Name = "ChDokladSluzby"
        Me.ChDokladSluzby.Size = New System.Drawing.Size(87, 17)
        Me.ChDokladSluzby.TabIndex = 1287
        Me.ChDokladSluzby.Text = "Tisk dokladu"
        Me.ChDokladSluzby.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(177, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(42, 13)
        Me.Label49.TabIndex = 1286
        Me.Label49.Text = "Zaplatit"
        '
        'tZaplatiSluzby
        '
        Me.tZaplatiSluzby.BackColor = System.Drawing.SystemColors.Window
        Me.tZaplatiSluzby.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SluzbyKosik1BindingSource, "CenaCelkem1", True))
        Me.tZaplatiSluzby.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tZaplatiSluzby.Location = New System.Drawing.Point(225, 17)
        Me.tZaplatiSluzby.Name = "tZaplatiSluzby"
        Me.tZaplatiSluzby.ReadOnly = True
        Me.tZaplatiSluzby.Size = New System.Drawing.Size(124, 20)
        Me.tZaplatiSluzby.TabIndex = 1285
        Me.tZaplatiSluzby.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SluzbyKosik1BindingSource
        '
        Me.SluzbyKosik1BindingSource.DataMember = "SluzbyKosik1"
        Me.SluzbyKosik1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'tlProdatSluzbu
        '
        Me.tlProdatSluzbu.BackColor = System.Drawing.SystemColors.Control
        Me.tlProdatSluzbu.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlProdatSluzbu.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

End Class
