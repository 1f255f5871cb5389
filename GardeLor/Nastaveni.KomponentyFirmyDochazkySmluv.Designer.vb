Partial Class Nastaveni
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        '
        'TabPage25
        '
        Me.TabPage25.Location = New System.Drawing.Point(4, 28)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(776, 505)
        Me.TabPage25.TabIndex = 1
        Me.TabPage25.Text = "Výkon v hodinách"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDochazkyDataGridViewTextBoxColumn1, Me.JmenoDataGridViewTextBoxColumn1, Me.ZacatekDataGridViewTextBoxColumn1, Me.KonecDataGridViewTextBoxColumn1, Me.HodinDataGridViewTextBoxColumn1})
        Me.DataGridView3.DataSource = Me.Dochazka2BindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(211, 60)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(510, 393)
        Me.DataGridView3.TabIndex = 1405
        '
        'IDDochazkyDataGridViewTextBoxColumn1
        '
        Me.IDDochazkyDataGridViewTextBoxColumn1.DataPropertyName = "ID-Dochazky"
        Me.IDDochazkyDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDochazkyDataGridViewTextBoxColumn1.Name = "IDDochazkyDataGridViewTextBoxColumn1"
        Me.IDDochazkyDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IDDochazkyDataGridViewTextBoxColumn1.Width = 30
        '
        'JmenoDataGridViewTextBoxColumn1
        '
        Me.JmenoDataGridViewTextBoxColumn1.DataPropertyName = "Jmeno"
        Me.JmenoDataGridViewTextBoxColumn1.HeaderText = "Jméno"
        Me.JmenoDataGridViewTextBoxColumn1.Name = "JmenoDataGridViewTextBoxColumn1"
        Me.JmenoDataGridViewTextBoxColumn1.Width = 110
        '
        'ZacatekDataGridViewTextBoxColumn1
        '
        Me.ZacatekDataGridViewTextBoxColumn1.DataPropertyName = "Zacatek"
        Me.ZacatekDataGridViewTextBoxColumn1.HeaderText = "Začátek"
        Me.ZacatekDataGridViewTextBoxColumn1.Name = "ZacatekDataGridViewTextBoxColumn1"
        '
        'KonecDataGridViewTextBoxColumn1
        '
        Me.KonecDataGridViewTextBoxColumn1.DataPropertyName = "Konec"
        Me.KonecDataGridViewTextBoxColumn1.HeaderText = "Konec"
        Me.KonecDataGridViewTextBoxColumn1.Name = "KonecDataGridViewTextBoxColumn1"
        '
        'HodinDataGridViewTextBoxColumn1
        '
        Me.HodinDataGridViewTextBoxColumn1.DataPropertyName = "Hodin"
        Me.HodinDataGridViewTextBoxColumn1.HeaderText = "Hodin"
        Me.HodinDataGridViewTextBoxColumn1.Name = "HodinDataGridViewTextBoxColumn1"
        '
        'Dochazka2BindingSource
        '
        Me.Dochazka2BindingSource.DataMember = "Dochazka2"
        Me.Dochazka2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(29, 432)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(58, 16)
        Me.Label30.TabIndex = 1404
        Me.Label30.Text = "Filtr roku"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label54.Location = New System.Drawing.Point(36, 26)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(49, 16)
        Me.Label54.TabIndex = 1403
        Me.Label54.Text = "Jméno"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(257, 26)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(90, 16)
        Me.Label53.TabIndex = 1402
        Me.Label53.Text = "Celkem hodin"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(25, 393)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(61, 16)
        Me.Label20.TabIndex = 1401
        Me.Label20.Text = "Prosinec"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(26, 363)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 16)
        Me.Label23.TabIndex = 1400
        Me.Label23.Text = "Listopad"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(47, 333)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(39, 16)
        Me.Label28.TabIndex = 1399
        Me.Label28.Text = "Říjen"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(55, 303)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(31, 16)
        Me.Label29.TabIndex = 1398
        Me.Label29.Text = "Září"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(42, 273)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 16)
        Me.Label41.TabIndex = 1397
        Me.Label41.Text = "Srpen"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label46.Location = New System.Drawing.Point(20, 243)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(66, 16)
        Me.Label46.TabIndex = 1396
        Me.Label46.Text = "Červenec"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label47.Location = New System.Drawing.Point(35, 213)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(51, 16)
        Me.Label47.TabIndex = 1395
        Me.Label47.Text = "Červen"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label48.Location = New System.Drawing.Point(37, 183)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(49, 16)
        Me.Label48.TabIndex = 1394
        Me.Label48.Text = "Květen"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label49.Location = New System.Drawing.Point(38, 153)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(48, 16)
        Me.Label49.TabIndex = 1393
        Me.Label49.Text = "Duben"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.Location = New System.Drawing.Point(36, 123)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(50, 16)
        Me.Label50.TabIndex = 1392
        Me.Label50.Text = "Březen"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label51.Location = New System.Drawing.Point(49, 93)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(37, 16)
        Me.Label51.TabIndex = 1391
        Me.Label51.Text = "Únor"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label52.Location = New System.Drawing.Point(40, 63)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(46, 16)
        Me.Label52.TabIndex = 1390
        Me.Label52.Text = "Leden"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(93, 427)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(91, 26)
        Me.NumericUpDown2.TabIndex = 1295
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.OpravneniBindingSource
        Me.ComboBox1.DisplayMember = "Jmeno"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(91, 23)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 24)
        Me.ComboBox1.TabIndex = 1294
        Me.ComboBox1.ValueMember = "Jmeno"
        '
        'TextBox71
        '
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(350, 24)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.ReadOnly = True
        Me.TextBox71.Size = New System.Drawing.Size(91, 22)
        Me.TextBox71.TabIndex = 15
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mesicP
        '
        Me.mesicP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mesicP.Location = New System.Drawing.Point(92, 390)
        Me.mesicP.Name = "mesicP"
        Me.mesicP.ReadOnly = True
        Me.mesicP.Size = New System.Drawing.Size(91, 22)
        Me.mesicP.TabIndex = 14
        Me.mesicP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mesicL1
        '
        Me.mesicL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mesicL1.Location = New System.Drawing.Point(92, 360)
        Me.mesicL1.Name = "mesicL1"
        Me.mesicL1.ReadOnly = True
        Me.mesicL1.Size = New System.Drawing.Size(91, 22)
        Me.mesicL1.TabIndex = 13
        Me.mesicL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mesicR
        '
        Me.mesicR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mesicR.Location = New System.Drawing.Point(92, 330)
        Me.mesicR.Name = "mesicR"
        Me.mesicR.ReadOnly = True
        Me.mesicR.Size = New System.Drawing.Size(91, 22)
        Me.mesicR.TabIndex = 12
        Me.mesicR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mesicZ
        '
        Me.mesicZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mesicZ.Location = New System.Drawing.Point(92, 300)
        Me.mesicZ.Name = "mesicZ"
        Me.mesicZ.ReadOnly = True
        Me.mesicZ.Size = New System.Drawing.Size(91, 22)
        Me.mesicZ.TabIndex = 11
        Me.mesicZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mesicS
        '
        Me.mesicS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mesicS.Location = New System.Drawing.Point(92, 270)
        Me.mesicS.Name = "mesicS"
        Me.mesicS.ReadOnly = True
        Me.mesicS.Size = New System.Drawing.Size(91, 22)
        Me.mesicS.TabIndex = 10
        Me.mesicS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mesicC1
        '
        Me.mesicC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mesicC1.Location = New System.Drawing.Point(92, 240)
        Me.mesicC1.Name = "mesicC1"
        Me.mesicC1.ReadOnly = True
        Me.mesicC1.Size = New System.Drawing.Size(91, 22)
        Me.mesicC1.TabIndex = 9
        Me.mesicC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mesicC
        '
        Me.mesicC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mesicC.Location = New System.Drawing.Point(92, 210)
        Me.mesicC.Name = "mesicC"
        Me.mesicC.ReadOnly = True
        Me.mesicC.Size = New System.Drawing.Size(91, 22)
        Me.mesicC.TabIndex = 8
        Me.mesicC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mesicK
        '
        Me.mesicK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mesicK.Location = New System.Drawing.Point(92, 180)
        Me.mesicK.Name = "mesicK"
        Me.mesicK.ReadOnly = True
        Me.mesicK.Size = New System.Drawing.Size(91, 22)
        Me.mesicK.TabIndex = 7
        Me.mesicK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mesicD
        '
        Me.mesicD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mesicD.Location = New System.Drawing.Point(92, 150)
        Me.mesicD.Name = "mesicD"
        Me.mesicD.ReadOnly = True
        Me.mesicD.Size = New System.Drawing.Size(91, 22)
        Me.mesicD.TabIndex = 6
        Me.mesicD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mesicB
        '
        Me.mesicB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mesicB.Location = New System.Drawing.Point(92, 120)
        Me.mesicB.Name = "mesicB"
        Me.mesicB.ReadOnly = True
        Me.mesicB.Size = New System.Drawing.Size(91, 22)
        Me.mesicB.TabIndex = 5
        Me.mesicB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mesicU
        '
        Me.mesicU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mesicU.Location = New System.Drawing.Point(92, 90)
        Me.mesicU.Name = "mesicU"
        Me.mesicU.ReadOnly = True
        Me.mesicU.Size = New System.Drawing.Size(91, 22)
        Me.mesicU.TabIndex = 4
        Me.mesicU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mesicL
        '
        Me.mesicL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mesicL.Location = New System.Drawing.Point(92, 60)
        Me.mesicL.Name = "mesicL"
        Me.mesicL.ReadOnly = True
        Me.mesicL.Size = New System.Drawing.Size(91, 22)
        Me.mesicL.TabIndex = 3
        Me.mesicL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage23
        '
        Me.TabPage23.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage23.Controls.Add(Me.Label57)
        Me.TabPage23.Controls.Add(Me.A3)
        Me.TabPage23.Controls.Add(Me.Zrusit)
        Me.TabPage23.Controls.Add(Me.AdresarDataGridView)
        Me.TabPage23.Controls.Add(Me.Z3)
        Me.TabPage23.Controls.Add(Me.FillToolStrip)
        Me.TabPage23.Location = New System.Drawing.Point(4, 25)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(784, 537)
        Me.TabPage23.TabIndex = 8
        Me.TabPage23.Text = "SKUPINY"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Location = New System.Drawing.Point(249, 57)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(47, 16)
        Me.Label57.TabIndex = 1469
        Me.Label57.Text = "Název"
        '
        'A3
        '
        Me.A3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SkupinyBindingSource, "Skupiny", True))
        Me.A3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A3.Location = New System.Drawing.Point(302, 56)
        Me.A3.Name = "A3"
        Me.A3.ReadOnly = True
        Me.A3.Size = New System.Drawing.Size(202, 20)
        Me.A3.TabIndex = 1468
        '
        'SkupinyBindingSource
        '
        Me.SkupinyBindingSource.DataMember = "Skupiny"
        Me.SkupinyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Zrusit
        '
        Me.Zrusit.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Zrusit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Zrusit.ForeColor = System.Drawing.Color.White
        Me.Zrusit.Location = New System.Drawing.Point(255, 421)
        Me.Zrusit.Name = "Zrusit"
        Me.Zrusit.Size = New System.Drawing.Size(50, 25)
        Me.Zrusit.TabIndex = 1467
        Me.Zrusit.Text = "Zrušit"
        Me.Zrusit.UseVisualStyleBackColor = False
        Me.Zrusit.Visible = False
        '
        'AdresarDataGridView
        '
        Me.AdresarDataGridView.AllowUserToAddRows = False
        Me.AdresarDataGridView.AllowUserToDeleteRows = False
        Me.AdresarDataGridView.AutoGenerateColumns = False
        Me.AdresarDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AdresarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AdresarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDSkupinDataGridViewTextBoxColumn, Me.SkupinyDataGridViewTextBoxColumn})
        Me.AdresarDataGridView.DataSource = Me.SkupinyBindingSource
        Me.AdresarDataGridView.Location = New System.Drawing.Point(255, 82)
        Me.AdresarDataGridView.Name = "AdresarDataGridView"
        Me.AdresarDataGridView.ReadOnly = True
        Me.AdresarDataGridView.RowHeadersWidth = 20
        Me.AdresarDataGridView.Size = New System.Drawing.Size(249, 333)
        Me.AdresarDataGridView.TabIndex = 1466
        '
        'IDSkupinDataGridViewTextBoxColumn
        '
        Me.IDSkupinDataGridViewTextBoxColumn.DataPropertyName = "ID-Skupin"
        Me.IDSkupinDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDSkupinDataGridViewTextBoxColumn.Name = "IDSkupinDataGridViewTextBoxColumn"
        Me.IDSkupinDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDSkupinDataGridViewTextBoxColumn.Width = 30
        '
        'SkupinyDataGridViewTextBoxColumn
        '
        Me.SkupinyDataGridViewTextBoxColumn.DataPropertyName = "Skupiny"
        Me.SkupinyDataGridViewTextBoxColumn.HeaderText = "Skupiny"
        Me.SkupinyDataGridViewTextBoxColumn.Name = "SkupinyDataGridViewTextBoxColumn"
        Me.SkupinyDataGridViewTextBoxColumn.ReadOnly = True
        Me.SkupinyDataGridViewTextBoxColumn.Width = 180
        '
        'Z3
        '
        Me.Z3.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Z3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Z3.ForeColor = System.Drawing.Color.White
        Me.Z3.Location = New System.Drawing.Point(454, 421)
        Me.Z3.Name = "Z3"
        Me.Z3.Size = New System.Drawing.Size(50, 25)
        Me.Z3.TabIndex = 1465
        Me.Z3.Text = "Uložit"
        Me.Z3.UseVisualStyleBackColor = False
        Me.Z3.Visible = False
        '
        'FillToolStrip
        '
        Me.FillToolStrip.AutoSize = False
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Novy})
        Me.FillToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.Size = New System.Drawing.Size(784, 30)
        Me.FillToolStrip.TabIndex = 1464
        Me.FillToolStrip.Text = "MenuStrip1"
        '
        'Novy
        '
        Me.Novy.AutoSize = False
        Me.Novy.Name = "Novy"
        Me.Novy.Size = New System.Drawing.Size(94, 30)
        Me.Novy.Text = "Nový záznam"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.TabControl3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(784, 537)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = " SMLOUVY"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Controls.Add(Me.TabPage16)
        Me.TabControl3.Controls.Add(Me.TabPage17)
        Me.TabControl3.Controls.Add(Me.TabPage26)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabControl3.Location = New System.Drawing.Point(3, 3)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(778, 531)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.TextBox23)
        Me.TabPage15.Controls.Add(Me.Panel5)
        Me.TabPage15.Location = New System.Drawing.Point(4, 28)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(770, 499)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Zastavárna"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.White
        Me.TextBox23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox23.ForeColor = System.Drawing.Color.Black
        Me.TextBox23.Location = New System.Drawing.Point(0, 0)
        Me.TextBox23.Multiline = True
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(770, 452)
        Me.TextBox23.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.tlZas1)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(0, 452)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(770, 47)
        Me.Panel5.TabIndex = 5
        '
        'tlZas1
        '
        Me.tlZas1.Location = New System.Drawing.Point(325, 10)
        Me.tlZas1.Name = "tlZas1"
        Me.tlZas1.Size = New System.Drawing.Size(108, 27)
        Me.tlZas1.TabIndex = 0
        Me.tlZas1.Text = "Uložit"
        Me.tlZas1.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.TextBox116)
        Me.TabPage10.Controls.Add(Me.Panel4)
        Me.TabPage10.Location = New System.Drawing.Point(4, 28)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(770, 499)
        Me.TabPage10.TabIndex = 4
        Me.TabPage10.Text = "Zastavárna - ruční prodlužování"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.White
        Me.TextBox116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox116.ForeColor = System.Drawing.Color.Black
        Me.TextBox116.Location = New System.Drawing.Point(0, 0)
        Me.TextBox116.Multiline = True
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(770, 452)
        Me.TextBox116.TabIndex = 3
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.tlZas2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 452)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(770, 47)
        Me.Panel4.TabIndex = 5
        '
        'tlZas2
        '
        Me.tlZas2.Location = New System.Drawing.Point(325, 10)
        Me.tlZas2.Name = "tlZas2"
        Me.tlZas2.Size = New System.Drawing.Size(108, 27)
        Me.tlZas2.TabIndex = 1
        Me.tlZas2.Text = "Uložit"
        Me.tlZas2.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.TextBox16)
        Me.TabPage16.Controls.Add(Me.Panel3)
        Me.TabPage16.Location = New System.Drawing.Point(4, 28)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(770, 499)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = "Výkup a prodej"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.White
        Me.TextBox16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox16.ForeColor = System.Drawing.Color.Black
        Me.TextBox16.Location = New System.Drawing.Point(0, 0)
        Me.TextBox16.Multiline = True
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(770, 452)
        Me.TextBox16.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.tlVaP)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 452)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(770, 47)
        Me.Panel3.TabIndex = 5
        '
        'tlVaP
        '
        Me.tlVaP.Location = New System.Drawing.Point(325, 10)
        Me.tlVaP.Name = "tlVaP"
        Me.tlVaP.Size = New System.Drawing.Size(108, 27)
        Me.tlVaP.TabIndex = 1
        Me.tlVaP.Text = "Uložit"
        Me.tlVaP.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.TextBox20)
        Me.TabPage17.Controls.Add(Me.Panel2)
        Me.TabPage17.Location = New System.Drawing.Point(4, 28)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(770, 499)
        Me.TabPage17.TabIndex = 2
        Me.TabPage17.Text = "Komise"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.White
        Me.TextBox20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox20.ForeColor = System.Drawing.Color.Black
        Me.TextBox20.Location = New System.Drawing.Point(0, 0)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(770, 452)
        Me.TextBox20.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.tlKom)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 452)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(770, 47)
        Me.Panel2.TabIndex = 5
        '
        'tlKom
        '
        Me.tlKom.Location = New System.Drawing.Point(325, 10)
        Me.tlKom.Name = "tlKom"
        Me.tlKom.Size = New System.Drawing.Size(108, 27)
        Me.tlKom.TabIndex = 1
        Me.tlKom.Text = "Uložit"
        Me.tlKom.UseVisualStyleBackColor = True
        '
        'TabPage26
        '
        Me.TabPage26.Controls.Add(Me.TextBox493)
        Me.TabPage26.Controls.Add(Me.Panel1)
        Me.TabPage26.Location = New System.Drawing.Point(4, 28)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(770, 499)
        Me.TabPage26.TabIndex = 3
        Me.TabPage26.Text = "Doklad VaP"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'TextBox493
        '
        Me.TextBox493.BackColor = System.Drawing.Color.White
        Me.TextBox493.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox493.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox493.ForeColor = System.Drawing.Color.Black
        Me.TextBox493.Location = New System.Drawing.Point(0, 0)
        Me.TextBox493.Multiline = True
        Me.TextBox493.Name = "TextBox493"
        Me.TextBox493.Size = New System.Drawing.Size(770, 452)
        Me.TextBox493.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.tlDoVaP)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 452)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(770, 47)
        Me.Panel1.TabIndex = 4
        '
        'tlDoVaP
        '
        Me.tlDoVaP.Location = New System.Drawing.Point(325, 10)
        Me.tlDoVaP.Name = "tlDoVaP"
        Me.tlDoVaP.Size = New System.Drawing.Size(108, 27)
        Me.tlDoVaP.TabIndex = 1
        Me.tlDoVaP.Text = "Uložit"
        Me.tlDoVaP.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.GroupBox26)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(784, 537)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "FIRMA"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.editSpisZn)
        Me.GroupBox26.Controls.Add(Me.Label160)
        Me.GroupBox26.Controls.Add(Me.editSidlo)
        Me.GroupBox26.Controls.Add(Me.Label151)
        Me.GroupBox26.Controls.Add(Me.editPSČP)
        Me.GroupBox26.Controls.Add(Me.editICP)
        Me.GroupBox26.Controls.Add(Me.editMestoP)
        Me.GroupBox26.Controls.Add(Me.editAdresaP)
        Me.GroupBox26.Controls.Add(Me.Label152)
        Me.GroupBox26.Controls.Add(Me.Label153)
        Me.GroupBox26.Controls.Add(Me.Label154)
        Me.GroupBox26.Controls.Add(Me.Label155)
        Me.GroupBox26.Controls.Add(Me.Label156)
        Me.GroupBox26.Controls.Add(Me.editNazevP)
        Me.GroupBox26.Controls.Add(Me.editDIC)
        Me.GroupBox26.Controls.Add(Me.lblAdresa)
        Me.GroupBox26.Controls.Add(Me.editTelefonDoPrace)
        Me.GroupBox26.Controls.Add(Me.editTelefonDomu)
        Me.GroupBox26.Controls.Add(Me.editPSČ)
        Me.GroupBox26.Controls.Add(Me.editICO)
        Me.GroupBox26.Controls.Add(Me.editKodBanky)
        Me.GroupBox26.Controls.Add(Me.editCisloUctu)
        Me.GroupBox26.Controls.Add(Me.editMesto)
        Me.GroupBox26.Controls.Add(Me.editAdresa)
        Me.GroupBox26.Controls.Add(Me.lblTelefonDoPrace)
        Me.GroupBox26.Controls.Add(Me.editBanka)
        Me.GroupBox26.Controls.Add(Me.lblCisloUctu)
        Me.GroupBox26.Controls.Add(Me.lblBanka)
        Me.GroupBox26.Controls.Add(Me.lblDIC)
        Me.GroupBox26.Controls.Add(Me.lblEmail)
        Me.GroupBox26.Controls.Add(Me.lblICO)
        Me.GroupBox26.Controls.Add(Me.lblKodBanky)
        Me.GroupBox26.Controls.Add(Me.lblMesto)
        Me.GroupBox26.Controls.Add(Me.lblNazevFirmy)
        Me.GroupBox26.Controls.Add(Me.lblPSČ)
        Me.GroupBox26.Controls.Add(Me.lblTelefonDomu)
        Me.GroupBox26.Controls.Add(Me.editEmail)
        Me.GroupBox26.Controls.Add(Me.editNazev)
        Me.GroupBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox26.Location = New System.Drawing.Point(29, 40)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(726, 403)
        Me.GroupBox26.TabIndex = 1094
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Majitel licence"
        '
        'editSpisZn
        '
        Me.editSpisZn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "SpisovaZnacka", True))
        Me.editSpisZn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editSpisZn.Location = New System.Drawing.Point(429, 207)
        Me.editSpisZn.Name = "editSpisZn"
        Me.editSpisZn.Size = New System.Drawing.Size(188, 22)
        Me.editSpisZn.TabIndex = 1106
        '
        'InfoFyBindingSource
        '
        Me.InfoFyBindingSource.DataMember = "InfoFy"
        Me.InfoFyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Label160
        '
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label160.Location = New System.Drawing.Point(307, 207)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(116, 23)
        Me.Label160.TabIndex = 1107
        Me.Label160.Text = "Spisová značka"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'editSidlo
        '
        Me.editSidlo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "Sidlo", True))
        Me.editSidlo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editSidlo.Location = New System.Drawing.Point(429, 183)
        Me.editSidlo.Name = "editSidlo"
        Me.editSidlo.Size = New System.Drawing.Size(188, 22)
        Me.editSidlo.TabIndex = 1099
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label151.Location = New System.Drawing.Point(343, 63)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(80, 23)
        Me.Label151.TabIndex = 1100
        Me.Label151.Text = "Adresa"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'editPSČP
        '
        Me.editPSČP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "PSCP", True))
        Me.editPSČP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editPSČP.Location = New System.Drawing.Point(429, 111)
        Me.editPSČP.Name = "editPSČP"
        Me.editPSČP.Size = New System.Drawing.Size(50, 22)
        Me.editPSČP.TabIndex = 1097
        '
        'editICP
        '
        Me.editICP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "ICP", True))
        Me.editICP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editICP.Location = New System.Drawing.Point(429, 159)
        Me.editICP.Name = "editICP"
        Me.editICP.Size = New System.Drawing.Size(100, 22)
        Me.editICP.TabIndex = 1098
        '
        'editMestoP
        '
        Me.editMestoP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "MestoP", True))
        Me.editMestoP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editMestoP.Location = New System.Drawing.Point(429, 87)
        Me.editMestoP.Name = "editMestoP"
        Me.editMestoP.Size = New System.Drawing.Size(100, 22)
        Me.editMestoP.TabIndex = 1096
        '
        'editAdresaP
        '
        Me.editAdresaP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "UliceP", True))
        Me.editAdresaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editAdresaP.Location = New System.Drawing.Point(429, 63)
        Me.editAdresaP.Name = "editAdresaP"
        Me.editAdresaP.Size = New System.Drawing.Size(188, 22)
        Me.editAdresaP.TabIndex = 1095
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label152.Location = New System.Drawing.Point(343, 183)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(80, 23)
        Me.Label152.TabIndex = 1101
        Me.Label152.Text = "Sídlo"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label153
        '
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label153.Location = New System.Drawing.Point(343, 159)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(80, 23)
        Me.Label153.TabIndex = 1102
        Me.Label153.Text = "IČP"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label154.Location = New System.Drawing.Point(343, 87)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(80, 23)
        Me.Label154.TabIndex = 1103
        Me.Label154.Text = "Město"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label155.Location = New System.Drawing.Point(343, 39)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(80, 23)
        Me.Label155.TabIndex = 1105
        Me.Label155.Text = "Pobočka"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label156.Location = New System.Drawing.Point(343, 111)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(80, 23)
        Me.Label156.TabIndex = 1104
        Me.Label156.Text = "PSČ"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'editNazevP
        '
        Me.editNazevP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "Pobocka", True))
        Me.editNazevP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editNazevP.Location = New System.Drawing.Point(429, 39)
        Me.editNazevP.Name = "editNazevP"
        Me.editNazevP.Size = New System.Drawing.Size(188, 22)
        Me.editNazevP.TabIndex = 1094
        '
        'editDIC
        '
        Me.editDIC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "DIC", True))
        Me.editDIC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editDIC.Location = New System.Drawing.Point(113, 183)
        Me.editDIC.Name = "editDIC"
        Me.editDIC.Size = New System.Drawing.Size(100, 22)
        Me.editDIC.TabIndex = 6
        '
        'lblAdresa
        '
        Me.lblAdresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblAdresa.Location = New System.Drawing.Point(27, 63)
        Me.lblAdresa.Name = "lblAdresa"
        Me.lblAdresa.Size = New System.Drawing.Size(80, 23)
        Me.lblAdresa.TabIndex = 1077
        Me.lblAdresa.Text = "Adresa"
        Me.lblAdresa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'editTelefonDoPrace
        '
        Me.editTelefonDoPrace.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "Telefon", True))
        Me.editTelefonDoPrace.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editTelefonDoPrace.Location = New System.Drawing.Point(113, 305)
        Me.editTelefonDoPrace.Name = "editTelefonDoPrace"
        Me.editTelefonDoPrace.Size = New System.Drawing.Size(100, 22)
        Me.editTelefonDoPrace.TabIndex = 13
        '
        'editTelefonDomu
        '
        Me.editTelefonDomu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "Web", True))
        Me.editTelefonDomu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editTelefonDomu.Location = New System.Drawing.Point(113, 329)
        Me.editTelefonDomu.Name = "editTelefonDomu"
        Me.editTelefonDomu.Size = New System.Drawing.Size(100, 22)
        Me.editTelefonDomu.TabIndex = 14
        '
        'editPSČ
        '
        Me.editPSČ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "PSC", True))
        Me.editPSČ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editPSČ.Location = New System.Drawing.Point(113, 111)
        Me.editPSČ.Name = "editPSČ"
        Me.editPSČ.Size = New System.Drawing.Size(50, 22)
        Me.editPSČ.TabIndex = 3
        '
        'editICO
        '
        Me.editICO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "ICO", True))
        Me.editICO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editICO.Location = New System.Drawing.Point(113, 159)
        Me.editICO.Name = "editICO"
        Me.editICO.Size = New System.Drawing.Size(100, 22)
        Me.editICO.TabIndex = 5
        '
        'editKodBanky
        '
        Me.editKodBanky.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "KodBanky", True))
        Me.editKodBanky.Location = New System.Drawing.Point(113, 255)
        Me.editKodBanky.Name = "editKodBanky"
        Me.editKodBanky.Size = New System.Drawing.Size(50, 22)
        Me.editKodBanky.TabIndex = 9
        '
        'editCisloUctu
        '
        Me.editCisloUctu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "Ucet", True))
        Me.editCisloUctu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editCisloUctu.Location = New System.Drawing.Point(113, 231)
        Me.editCisloUctu.Name = "editCisloUctu"
        Me.editCisloUctu.Size = New System.Drawing.Size(100, 22)
        Me.editCisloUctu.TabIndex = 8
        '
        'editMesto
        '
        Me.editMesto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "Mesto", True))
        Me.editMesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editMesto.Location = New System.Drawing.Point(113, 87)
        Me.editMesto.Name = "editMesto"
        Me.editMesto.Size = New System.Drawing.Size(100, 22)
        Me.editMesto.TabIndex = 2
        '
        'editAdresa
        '
        Me.editAdresa.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "Ulice", True))
        Me.editAdresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editAdresa.Location = New System.Drawing.Point(113, 63)
        Me.editAdresa.Name = "editAdresa"
        Me.editAdresa.Size = New System.Drawing.Size(188, 22)
        Me.editAdresa.TabIndex = 1
        '
        'lblTelefonDoPrace
        '
        Me.lblTelefonDoPrace.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTelefonDoPrace.Location = New System.Drawing.Point(27, 305)
        Me.lblTelefonDoPrace.Name = "lblTelefonDoPrace"
        Me.lblTelefonDoPrace.Size = New System.Drawing.Size(80, 23)
        Me.lblTelefonDoPrace.TabIndex = 1091
        Me.lblTelefonDoPrace.Text = "Telefon"
        Me.lblTelefonDoPrace.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'editBanka
        '
        Me.editBanka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "Banka", True))
        Me.editBanka.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editBanka.Location = New System.Drawing.Point(113, 207)
        Me.editBanka.Name = "editBanka"
        Me.editBanka.Size = New System.Drawing.Size(100, 22)
        Me.editBanka.TabIndex = 7
        '
        'lblCisloUctu
        '
        Me.lblCisloUctu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCisloUctu.Location = New System.Drawing.Point(27, 231)
        Me.lblCisloUctu.Name = "lblCisloUctu"
        Me.lblCisloUctu.Size = New System.Drawing.Size(80, 23)
        Me.lblCisloUctu.TabIndex = 1079
        Me.lblCisloUctu.Text = "Čislo účtu"
        Me.lblCisloUctu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBanka
        '
        Me.lblBanka.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBanka.Location = New System.Drawing.Point(27, 207)
        Me.lblBanka.Name = "lblBanka"
        Me.lblBanka.Size = New System.Drawing.Size(80, 23)
        Me.lblBanka.TabIndex = 1078
        Me.lblBanka.Text = "Banka"
        Me.lblBanka.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDIC
        '
        Me.lblDIC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDIC.Location = New System.Drawing.Point(27, 183)
        Me.lblDIC.Name = "lblDIC"
        Me.lblDIC.Size = New System.Drawing.Size(80, 23)
        Me.lblDIC.TabIndex = 1080
        Me.lblDIC.Text = "DIČ"
        Me.lblDIC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEmail
        '
        Me.lblEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblEmail.Location = New System.Drawing.Point(27, 353)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(80, 23)
        Me.lblEmail.TabIndex = 17
        Me.lblEmail.Text = "Email"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblICO
        '
        Me.lblICO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblICO.Location = New System.Drawing.Point(27, 159)
        Me.lblICO.Name = "lblICO"
    End Sub

End Class
