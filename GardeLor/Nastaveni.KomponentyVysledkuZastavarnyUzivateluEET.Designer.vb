Partial Class Nastaveni
    Inherits System.Windows.Forms.Form

    'JAKÉKOLI POZMĚNĚNÍ TOHOTO KÓDU BUDE PŘEPSÁNO POUŽITÍM DESIGNÉRU WINDOWS FORM.
    'NEUPRAVUJTE TENTO KÓD POUZE POMOCÍ EDITORU KÓDU.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.GroupBox17.Text = "Cesta načtení loga zastavárny ( velikost loga 120 x 120 px )"
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button5.Location = New System.Drawing.Point(343, 21)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(106, 28)
        Me.Button5.TabIndex = 23
        Me.Button5.Text = "Vybrat LOGO"
        Me.Button5.UseVisualStyleBackColor = True
        Me.tCestaLoga.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "KOstatniNastaveni", True))
        Me.tCestaLoga.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCestaLoga.Location = New System.Drawing.Point(25, 26)
        Me.tCestaLoga.Name = "tCestaLoga"
        Me.tCestaLoga.Size = New System.Drawing.Size(312, 20)
        Me.tCestaLoga.TabIndex = 21
        Me.TabPageEET.Controls.Add(Me.GroupBox50)
        Me.TabPageEET.Controls.Add(Me.GroupBox49)
        Me.TabPageEET.Controls.Add(Me.GroupBox44)
        Me.TabPageEET.Controls.Add(Me.Label150)
        Me.TabPageEET.Controls.Add(Me.GroupBox43)
        Me.TabPageEET.Controls.Add(Me.GroupBox42)
        Me.TabPageEET.Location = New System.Drawing.Point(4, 28)
        Me.TabPageEET.Name = "TabPageEET"
        Me.TabPageEET.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageEET.Size = New System.Drawing.Size(770, 499)
        Me.TabPageEET.TabIndex = 6
        Me.TabPageEET.Text = "EET"
        Me.TabPageEET.UseVisualStyleBackColor = True
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.dph_ano)
        Me.GroupBox50.Controls.Add(Me.dph_ne)
        Me.GroupBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox50.Location = New System.Drawing.Point(152, 395)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(467, 61)
        Me.GroupBox50.TabIndex = 1288
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "Plátci DPH ?"
        '
        'dph_ano
        '
        Me.dph_ano.AutoSize = True
        Me.dph_ano.Location = New System.Drawing.Point(25, 26)
        Me.dph_ano.Name = "dph_ano"
        Me.dph_ano.Size = New System.Drawing.Size(56, 20)
        Me.dph_ano.TabIndex = 15
        Me.dph_ano.Text = "ANO"
        Me.dph_ano.UseVisualStyleBackColor = True
        '
        'dph_ne
        '
        Me.dph_ne.AutoSize = True
        Me.dph_ne.Location = New System.Drawing.Point(87, 26)
        Me.dph_ne.Name = "dph_ne"
        Me.dph_ne.Size = New System.Drawing.Size(46, 20)
        Me.dph_ne.TabIndex = 14
        Me.dph_ne.Text = "NE"
        Me.dph_ne.UseVisualStyleBackColor = True
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.eet_ano)
        Me.GroupBox49.Controls.Add(Me.eet_ne)
        Me.GroupBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox49.Location = New System.Drawing.Point(152, 116)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(467, 61)
        Me.GroupBox49.TabIndex = 1287
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Zapnput funkci EET ?"
        '
        'eet_ano
        '
        Me.eet_ano.AutoSize = True
        Me.eet_ano.Location = New System.Drawing.Point(25, 26)
        Me.eet_ano.Name = "eet_ano"
        Me.eet_ano.Size = New System.Drawing.Size(56, 20)
        Me.eet_ano.TabIndex = 15
        Me.eet_ano.Text = "ANO"
        Me.eet_ano.UseVisualStyleBackColor = True
        '
        'eet_ne
        '
        Me.eet_ne.AutoSize = True
        Me.eet_ne.Location = New System.Drawing.Point(87, 26)
        Me.eet_ne.Name = "eet_ne"
        Me.eet_ne.Size = New System.Drawing.Size(46, 20)
        Me.eet_ne.TabIndex = 14
        Me.eet_ne.Text = "NE"
        Me.eet_ne.UseVisualStyleBackColor = True
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.tHesloCrt)
        Me.GroupBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox44.Location = New System.Drawing.Point(152, 328)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(467, 61)
        Me.GroupBox44.TabIndex = 1285
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Heslo k certifikátu"
        '
        'tHesloCrt
        '
        Me.tHesloCrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tHesloCrt.Location = New System.Drawing.Point(25, 26)
        Me.tHesloCrt.Name = "tHesloCrt"
        Me.tHesloCrt.Size = New System.Drawing.Size(424, 20)
        Me.tHesloCrt.TabIndex = 21
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label150.Location = New System.Drawing.Point(217, 48)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(337, 25)
        Me.Label150.TabIndex = 1286
        Me.Label150.Text = "EET - elektronická evidence tržeb"
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.tEetCisloPr)
        Me.GroupBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox43.Location = New System.Drawing.Point(152, 261)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(467, 61)
        Me.GroupBox43.TabIndex = 1284
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Označení (číslo) provozovny"
        '
        'tEetCisloPr
        '
        Me.tEetCisloPr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tEetCisloPr.Location = New System.Drawing.Point(25, 26)
        Me.tEetCisloPr.Name = "tEetCisloPr"
        Me.tEetCisloPr.Size = New System.Drawing.Size(424, 20)
        Me.tEetCisloPr.TabIndex = 21
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.tlVybratCrt)
        Me.GroupBox42.Controls.Add(Me.tCestaEet)
        Me.GroupBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox42.Location = New System.Drawing.Point(152, 194)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(467, 61)
        Me.GroupBox42.TabIndex = 1283
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Cesta certifikátu na EET"
        '
        'tlVybratCrt
        '
        Me.tlVybratCrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlVybratCrt.Location = New System.Drawing.Point(343, 21)
        Me.tlVybratCrt.Name = "tlVybratCrt"
        Me.tlVybratCrt.Size = New System.Drawing.Size(106, 28)
        Me.tlVybratCrt.TabIndex = 22
        Me.tlVybratCrt.Text = "Vybrat CRT"
        Me.tlVybratCrt.UseVisualStyleBackColor = True
        '
        'tCestaEet
        '
        Me.tCestaEet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCestaEet.Location = New System.Drawing.Point(25, 26)
        Me.tCestaEet.Name = "tCestaEet"
        Me.tCestaEet.Size = New System.Drawing.Size(312, 20)
        Me.tCestaEet.TabIndex = 21
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button1)
        Me.TabPage5.Controls.Add(Me.tlUlozitOpravneni)
        Me.TabPage5.Controls.Add(Me.tlU2)
        Me.TabPage5.Controls.Add(Me.tlU1)
        Me.TabPage5.Controls.Add(Me.tlZrusitOpravneni)
        Me.TabPage5.Controls.Add(Me.GroupBox28)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(784, 537)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "UŽIVATELÉ"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(316, 68)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 40)
        Me.Button1.TabIndex = 1387
        Me.Button1.Text = "Upravit"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'tlUlozitOpravneni
        '
        Me.tlUlozitOpravneni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlUlozitOpravneni.Location = New System.Drawing.Point(568, 360)
        Me.tlUlozitOpravneni.Name = "tlUlozitOpravneni"
        Me.tlUlozitOpravneni.Size = New System.Drawing.Size(79, 28)
        Me.tlUlozitOpravneni.TabIndex = 1386
        Me.tlUlozitOpravneni.Text = "Uložit"
        Me.tlUlozitOpravneni.UseVisualStyleBackColor = False
        Me.tlUlozitOpravneni.Visible = False
        '
        'tlU2
        '
        Me.tlU2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlU2.Location = New System.Drawing.Point(240, 68)
        Me.tlU2.Name = "tlU2"
        Me.tlU2.Size = New System.Drawing.Size(70, 40)
        Me.tlU2.TabIndex = 1255
        Me.tlU2.Text = "Nový uživatel"
        Me.tlU2.UseVisualStyleBackColor = False
        '
        'tlU1
        '
        Me.tlU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlU1.Location = New System.Drawing.Point(134, 68)
        Me.tlU1.Name = "tlU1"
        Me.tlU1.Size = New System.Drawing.Size(100, 40)
        Me.tlU1.TabIndex = 1254
        Me.tlU1.Text = "Nový administrátor"
        Me.tlU1.UseVisualStyleBackColor = False
        '
        'tlZrusitOpravneni
        '
        Me.tlZrusitOpravneni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlZrusitOpravneni.Location = New System.Drawing.Point(134, 360)
        Me.tlZrusitOpravneni.Name = "tlZrusitOpravneni"
        Me.tlZrusitOpravneni.Size = New System.Drawing.Size(79, 28)
        Me.tlZrusitOpravneni.TabIndex = 1292
        Me.tlZrusitOpravneni.Text = "Zrušit"
        Me.tlZrusitOpravneni.UseVisualStyleBackColor = False
        Me.tlZrusitOpravneni.Visible = False
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.OpravneniDataGridView)
        Me.GroupBox28.Controls.Add(Me.Label16)
        Me.GroupBox28.Controls.Add(Me.Label17)
        Me.GroupBox28.Controls.Add(Me.Label18)
        Me.GroupBox28.Controls.Add(Me.tPass1)
        Me.GroupBox28.Controls.Add(Me.tPass4)
        Me.GroupBox28.Controls.Add(Me.Label19)
        Me.GroupBox28.Controls.Add(Me.tPass3)
        Me.GroupBox28.Controls.Add(Me.tPass2)
        Me.GroupBox28.Location = New System.Drawing.Point(134, 137)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(513, 217)
        Me.GroupBox28.TabIndex = 1385
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Seznam obsluhy"
        '
        'OpravneniDataGridView
        '
        Me.OpravneniDataGridView.AllowUserToAddRows = False
        Me.OpravneniDataGridView.AllowUserToDeleteRows = False
        Me.OpravneniDataGridView.AutoGenerateColumns = False
        Me.OpravneniDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OpravneniDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn1})
        Me.OpravneniDataGridView.DataSource = Me.OpravneniBindingSource
        Me.OpravneniDataGridView.Location = New System.Drawing.Point(215, 38)
        Me.OpravneniDataGridView.Name = "OpravneniDataGridView"
        Me.OpravneniDataGridView.ReadOnly = True
        Me.OpravneniDataGridView.Size = New System.Drawing.Size(265, 143)
        Me.OpravneniDataGridView.TabIndex = 21
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Jmeno"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Jmeno"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridView" & _
    "TextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Opravneni"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Opravneni"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'OpravneniBindingSource
        '
        Me.OpravneniBindingSource.DataMember = "Opravneni"
        Me.OpravneniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Label16
        '
        Me.Label16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(50, 93)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 13)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Heslo"
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(13, 160)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(71, 13)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Datum zápisu"
        '
        'Label18
        '
        Me.Label18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(38, 41)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 13)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "Skupina"
        '
        'tPass1
        '
        Me.tPass1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpravneniBindingSource, "Opravneni", True))
        Me.tPass1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPass1.Location = New System.Drawing.Point(90, 38)
        Me.tPass1.Name = "tPass1"
        Me.tPass1.ReadOnly = True
        Me.tPass1.Size = New System.Drawing.Size(100, 20)
        Me.tPass1.TabIndex = 1
        '
        'tPass4
        '
        Me.tPass4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpravneniBindingSource, "Aktivace", True))
        Me.tPass4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPass4.Location = New System.Drawing.Point(90, 157)
        Me.tPass4.Name = "tPass4"
        Me.tPass4.ReadOnly = True
        Me.tPass4.Size = New System.Drawing.Size(100, 20)
        Me.tPass4.TabIndex = 4
        Me.tPass4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(46, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 13)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "Jméno"
        '
        'tPass3
        '
        Me.tPass3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpravneniBindingSource, "Heslo", True))
        Me.tPass3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPass3.Location = New System.Drawing.Point(90, 90)
        Me.tPass3.Name = "tPass3"
        Me.tPass3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tPass3.ReadOnly = True
        Me.tPass3.Size = New System.Drawing.Size(100, 20)
        Me.tPass3.TabIndex = 3
        '
        'tPass2
        '
        Me.tPass2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpravneniBindingSource, "Jmeno", True))
        Me.tPass2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPass2.Location = New System.Drawing.Point(90, 64)
        Me.tPass2.Name = "tPass2"
        Me.tPass2.ReadOnly = True
        Me.tPass2.Size = New System.Drawing.Size(100, 20)
        Me.tPass2.TabIndex = 2
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.Controls.Add(Me.TabControl4)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(784, 537)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "VÝSLEDKY"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl4.Controls.Add(Me.TabPage18)
        Me.TabControl4.Controls.Add(Me.TabPage19)
        Me.TabControl4.Controls.Add(Me.TabPage20)
        Me.TabControl4.Controls.Add(Me.TabPage21)
        Me.TabControl4.Controls.Add(Me.TabPageCel)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(0, 0)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(784, 537)
        Me.TabControl4.TabIndex = 0
        '
        'TabPage18
        '
        Me.TabPage18.AutoScroll = True
        Me.TabPage18.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage18.Controls.Add(Me.lUrP)
        Me.TabPage18.Controls.Add(Me.txUrokSPrSmluv)
        Me.TabPage18.Controls.Add(Me.TextBox36)
        Me.TabPage18.Controls.Add(Me.Panel12b)
        Me.TabPage18.Controls.Add(Me.ProgressBar2)
        Me.TabPage18.Controls.Add(Me.Label73)
        Me.TabPage18.Controls.Add(Me.Panel3b)
        Me.TabPage18.Controls.Add(Me.Panel10b)
        Me.TabPage18.Controls.Add(Me.Panel2b)
        Me.TabPage18.Controls.Add(Me.Label84)
        Me.TabPage18.Controls.Add(Me.Panel9b)
        Me.TabPage18.Controls.Add(Me.Label83)
        Me.TabPage18.Controls.Add(Me.Panel4b)
        Me.TabPage18.Controls.Add(Me.Label82)
        Me.TabPage18.Controls.Add(Me.Panel8b)
        Me.TabPage18.Controls.Add(Me.Label81)
        Me.TabPage18.Controls.Add(Me.Panel5b)
        Me.TabPage18.Controls.Add(Me.Panel7b)
        Me.TabPage18.Controls.Add(Me.Label80)
        Me.TabPage18.Controls.Add(Me.Panel6b)
        Me.TabPage18.Controls.Add(Me.Label79)
        Me.TabPage18.Controls.Add(Me.GroupBox29)
        Me.TabPage18.Controls.Add(Me.Label78)
        Me.TabPage18.Controls.Add(Me.Panel22)
        Me.TabPage18.Controls.Add(Me.Label77)
        Me.TabPage18.Controls.Add(Me.Panel21)
        Me.TabPage18.Controls.Add(Me.Label76)
        Me.TabPage18.Controls.Add(Me.Panel20)
        Me.TabPage18.Controls.Add(Me.Label75)
        Me.TabPage18.Controls.Add(Me.Panel19)
        Me.TabPage18.Controls.Add(Me.Label74)
        Me.TabPage18.Controls.Add(Me.Panel18)
        Me.TabPage18.Controls.Add(Me.Panel17)
        Me.TabPage18.Controls.Add(Me.Panel16)
        Me.TabPage18.Controls.Add(Me.Panel15)
        Me.TabPage18.Controls.Add(Me.Panel9)
        Me.TabPage18.Controls.Add(Me.Panel13)
        Me.TabPage18.Controls.Add(Me.Panel10)
        Me.TabPage18.Controls.Add(Me.Panel11)
        Me.TabPage18.Controls.Add(Me.GroupBox9)
        Me.TabPage18.Controls.Add(Me.Panel143)
        Me.TabPage18.Controls.Add(Me.Panel154)
        Me.TabPage18.Controls.Add(Me.Panel148)
        Me.TabPage18.Controls.Add(Me.Panel153)
        Me.TabPage18.Controls.Add(Me.Panel144)
        Me.TabPage18.Controls.Add(Me.Panel152)
        Me.TabPage18.Controls.Add(Me.Panel147)
        Me.TabPage18.Controls.Add(Me.Panel151)
        Me.TabPage18.Controls.Add(Me.Panel145)
        Me.TabPage18.Controls.Add(Me.Panel150)
        Me.TabPage18.Controls.Add(Me.Panel146)
        Me.TabPage18.Controls.Add(Me.Panel149)
        Me.TabPage18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabPage18.Location = New System.Drawing.Point(4, 28)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(776, 505)
        Me.TabPage18.TabIndex = 0
        Me.TabPage18.Text = "Zastavárna"
        '
        'lUrP
        '
        Me.lUrP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lUrP.AutoSize = True
        Me.lUrP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lUrP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lUrP.Location = New System.Drawing.Point(353, 337)
        Me.lUrP.Name = "lUrP"
        Me.lUrP.Size = New System.Drawing.Size(102, 13)
        Me.lUrP.TabIndex = 1430
        Me.lUrP.Text = "Úroky z prodloužení"
        Me.lUrP.Visible = False
        '
        'txUrokSPrSmluv
        '
        Me.txUrokSPrSmluv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txUrokSPrSmluv.BackColor = System.Drawing.Color.White
        Me.txUrokSPrSmluv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txUrokSPrSmluv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txUrokSPrSmluv.Location = New System.Drawing.Point(461, 334)
        Me.txUrokSPrSmluv.Name = "txUrokSPrSmluv"
        Me.txUrokSPrSmluv.ReadOnly = True
        Me.txUrokSPrSmluv.Size = New System.Drawing.Size(119, 20)
        Me.txUrokSPrSmluv.TabIndex = 1429
        Me.txUrokSPrSmluv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txUrokSPrSmluv.Visible = False
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(44, 171)
        Me.TextBox36.Multiline = True
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(689, 25)
        Me.TextBox36.TabIndex = 1428
        Me.TextBox36.Text = "Graf ukazuje rozdíl mezi celkem půjčeno ( červená barva ) a ukončenými zástavami " & _
            "( zelená barva )."
        '
        'Panel12b
        '
        Me.Panel12b.BackColor = System.Drawing.Color.Green
        Me.Panel12b.ForeColor = System.Drawing.Color.White
        Me.Panel12b.Location = New System.Drawing.Point(709, 44)
        Me.Panel12b.Name = "Panel12b"
        Me.Panel12b.Size = New System.Drawing.Size(20, 2)
        Me.Panel12b.TabIndex = 1427
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(167, 477)
        Me.ProgressBar2.Maximum = 10
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(430, 15)
        Me.ProgressBar2.TabIndex = 1418
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label73.Location = New System.Drawing.Point(50, 28)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(37, 13)
        Me.Label73.TabIndex = 1378
        Me.Label73.Text = "Leden"
        '
        'Panel3b
        '
        Me.Panel3b.BackColor = System.Drawing.Color.Green
        Me.Panel3b.ForeColor = System.Drawing.Color.White
        Me.Panel3b.Location = New System.Drawing.Point(187, 44)
        Me.Panel3b.Name = "Panel3b"
        Me.Panel3b.Size = New System.Drawing.Size(20, 2)
        Me.Panel3b.TabIndex = 1420
        '
        'Panel10b
        '
        Me.Panel10b.BackColor = System.Drawing.Color.Green
        Me.Panel10b.ForeColor = System.Drawing.Color.White
        Me.Panel10b.Location = New System.Drawing.Point(593, 44)
        Me.Panel10b.Name = "Panel10b"
        Me.Panel10b.Size = New System.Drawing.Size(20, 2)
        Me.Panel10b.TabIndex = 1426
        '
        'Panel2b
        '
        Me.Panel2b.BackColor = System.Drawing.Color.Green
        Me.Panel2b.ForeColor = System.Drawing.Color.White
        Me.Panel2b.Location = New System.Drawing.Point(129, 44)
        Me.Panel2b.Name = "Panel2b"
        Me.Panel2b.Size = New System.Drawing.Size(20, 2)
        Me.Panel2b.TabIndex = 1418
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label84.Location = New System.Drawing.Point(683, 28)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(48, 13)
        Me.Label84.TabIndex = 1389
        Me.Label84.Text = "Prosinec"
        '
        'Panel9b
        '
        Me.Panel9b.BackColor = System.Drawing.Color.Green
        Me.Panel9b.ForeColor = System.Drawing.Color.White
        Me.Panel9b.Location = New System.Drawing.Point(535, 44)
        Me.Panel9b.Name = "Panel9b"
        Me.Panel9b.Size = New System.Drawing.Size(20, 2)
        Me.Panel9b.TabIndex = 1425
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label83.Location = New System.Drawing.Point(626, 28)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(47, 13)
        Me.Label83.TabIndex = 1388
        Me.Label83.Text = "Listopad"
        '
        'Panel4b
        '
        Me.Panel4b.BackColor = System.Drawing.Color.Green
        Me.Panel4b.ForeColor = System.Drawing.Color.White
        Me.Panel4b.Location = New System.Drawing.Point(245, 44)
        Me.Panel4b.Name = "Panel4b"
        Me.Panel4b.Size = New System.Drawing.Size(20, 2)
        Me.Panel4b.TabIndex = 1419
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label82.Location = New System.Drawing.Point(575, 28)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(33, 13)
        Me.Label82.TabIndex = 1387
        Me.Label82.Text = "Říjen"
        '
        'Panel8b
        '
        Me.Panel8b.BackColor = System.Drawing.Color.Green
        Me.Panel8b.ForeColor = System.Drawing.Color.White
        Me.Panel8b.Location = New System.Drawing.Point(477, 44)
        Me.Panel8b.Name = "Panel8b"
        Me.Panel8b.Size = New System.Drawing.Size(20, 2)
        Me.Panel8b.TabIndex = 1424
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label81.Location = New System.Drawing.Point(518, 28)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(28, 13)
        Me.Label81.TabIndex = 1386
        Me.Label81.Text = "Září"
        '
        'Panel5b
        '
        Me.Panel5b.BackColor = System.Drawing.Color.Green
        Me.Panel5b.ForeColor = System.Drawing.Color.White
        Me.Panel5b.Location = New System.Drawing.Point(303, 44)
        Me.Panel5b.Name = "Panel5b"
        Me.Panel5b.Size = New System.Drawing.Size(20, 2)
        Me.Panel5b.TabIndex = 1421
        '
        'Panel7b
        '
        Me.Panel7b.BackColor = System.Drawing.Color.Green
        Me.Panel7b.ForeColor = System.Drawing.Color.White
        Me.Panel7b.Location = New System.Drawing.Point(419, 44)
        Me.Panel7b.Name = "Panel7b"
        Me.Panel7b.Size = New System.Drawing.Size(20, 2)
        Me.Panel7b.TabIndex = 1423
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label80.Location = New System.Drawing.Point(457, 28)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(35, 13)
        Me.Label80.TabIndex = 1385
        Me.Label80.Text = "Srpen"
        '
        'Panel6b
        '
        Me.Panel6b.BackColor = System.Drawing.Color.Green
        Me.Panel6b.ForeColor = System.Drawing.Color.White
        Me.Panel6b.Location = New System.Drawing.Point(361, 44)
        Me.Panel6b.Name = "Panel6b"
        Me.Panel6b.Size = New System.Drawing.Size(20, 2)
        Me.Panel6b.TabIndex = 1422
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label79.Location = New System.Drawing.Point(390, 28)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(53, 13)
        Me.Label79.TabIndex = 1384
        Me.Label79.Text = "Červenec"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.txZruseneZ)
        Me.GroupBox29.Controls.Add(Me.Label40)
        Me.GroupBox29.Controls.Add(Me.Label102)
        Me.GroupBox29.Controls.Add(Me.Label101)
        Me.GroupBox29.Controls.Add(Me.Label100)
        Me.GroupBox29.Controls.Add(Me.Label99)
        Me.GroupBox29.Controls.Add(Me.txPrevedeno)
        Me.GroupBox29.Controls.Add(Me.txVraceno)
        Me.GroupBox29.Controls.Add(Me.txRadekDPH)
        Me.GroupBox29.Controls.Add(Me.txPujceno)
        Me.GroupBox29.Controls.Add(Me.Label95)
        Me.GroupBox29.Controls.Add(Me.txHrubyZisk)
        Me.GroupBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox29.Location = New System.Drawing.Point(167, 212)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(430, 115)
        Me.GroupBox29.TabIndex = 1412
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Celkem"
        '
        'txZruseneZ
        '
        Me.txZruseneZ.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txZruseneZ.BackColor = System.Drawing.Color.White
        Me.txZruseneZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txZruseneZ.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txZruseneZ.Location = New System.Drawing.Point(96, 77)
        Me.txZruseneZ.Name = "txZruseneZ"
        Me.txZruseneZ.ReadOnly = True
        Me.txZruseneZ.Size = New System.Drawing.Size(119, 20)
        Me.txZruseneZ.TabIndex = 1408
        Me.txZruseneZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(44, 80)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(46, 13)
        Me.Label40.TabIndex = 1409
        Me.Label40.Text = "Zrušené"
        '
        'Label102
        '
        Me.Label102.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label102.Location = New System.Drawing.Point(23, 30)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(67, 13)
        Me.Label102.TabIndex = 1407
        Me.Label102.Text = "ř.530 k DPH"
        '
        'Label101
        '
        Me.Label101.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label101.Location = New System.Drawing.Point(232, 80)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(56, 13)
        Me.Label101.TabIndex = 1406
        Me.Label101.Text = "Hrubý zisk"
        '
        'Label100
        '
        Me.Label100.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label100.Location = New System.Drawing.Point(241, 54)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(47, 13)
        Me.Label100.TabIndex = 1405
        Me.Label100.Text = "Vráceno"
        '
        'Label99
        '
        Me.Label99.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label99.Location = New System.Drawing.Point(242, 28)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(46, 13)
        Me.Label99.TabIndex = 1404
        Me.Label99.Text = "Půjčeno"
        '
        'txPrevedeno
        '
        Me.txPrevedeno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txPrevedeno.BackColor = System.Drawing.Color.White
        Me.txPrevedeno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPrevedeno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txPrevedeno.Location = New System.Drawing.Point(96, 51)
        Me.txPrevedeno.Name = "txPrevedeno"
        Me.txPrevedeno.ReadOnly = True
        Me.txPrevedeno.Size = New System.Drawing.Size(119, 20)
        Me.txPrevedeno.TabIndex = 17
        Me.txPrevedeno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txVraceno
        '
        Me.txVraceno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txVraceno.BackColor = System.Drawing.Color.White
        Me.txVraceno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txVraceno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txVraceno.Location = New System.Drawing.Point(294, 51)
        Me.txVraceno.Name = "txVraceno"
        Me.txVraceno.ReadOnly = True
        Me.txVraceno.Size = New System.Drawing.Size(119, 20)
        Me.txVraceno.TabIndex = 1294
        Me.txVraceno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txRadekDPH
        '
        Me.txRadekDPH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txRadekDPH.BackColor = System.Drawing.Color.White
        Me.txRadekDPH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txRadekDPH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txRadekDPH.Location = New System.Drawing.Point(96, 25)
        Me.txRadekDPH.Name = "txRadekDPH"
        Me.txRadekDPH.ReadOnly = True
        Me.txRadekDPH.Size = New System.Drawing.Size(119, 20)
        Me.txRadekDPH.TabIndex = 1283
        Me.txRadekDPH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txPujceno
        '
        Me.txPujceno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txPujceno.BackColor = System.Drawing.Color.White
        Me.txPujceno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPujceno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txPujceno.Location = New System.Drawing.Point(294, 25)
        Me.txPujceno.Name = "txPujceno"
        Me.txPujceno.ReadOnly = True
        Me.txPujceno.Size = New System.Drawing.Size(119, 20)
        Me.txPujceno.TabIndex = 1282
        Me.txPujceno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label95
        '
        Me.Label95.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label95.Location = New System.Drawing.Point(46, 54)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(44, 13)
        Me.Label95.TabIndex = 1400
        Me.Label95.Text = "Do VaP"
        '
        'txHrubyZisk
        '
        Me.txHrubyZisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txHrubyZisk.BackColor = System.Drawing.Color.White
        Me.txHrubyZisk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txHrubyZisk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txHrubyZisk.Location = New System.Drawing.Point(294, 77)
        Me.txHrubyZisk.Name = "txHrubyZisk"
        Me.txHrubyZisk.ReadOnly = True
        Me.txHrubyZisk.Size = New System.Drawing.Size(119, 20)
        Me.txHrubyZisk.TabIndex = 1281
        Me.txHrubyZisk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label78.Location = New System.Drawing.Point(338, 28)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(41, 13)
        Me.Label78.TabIndex = 1383
        Me.Label78.Text = "Červen"
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel22.ForeColor = System.Drawing.Color.White
        Me.Panel22.Location = New System.Drawing.Point(685, 44)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(20, 2)
        Me.Panel22.TabIndex = 9
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label77.Location = New System.Drawing.Point(280, 28)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(41, 13)
        Me.Label77.TabIndex = 1382
        Me.Label77.Text = "Květen"
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel21.ForeColor = System.Drawing.Color.White
        Me.Panel21.Location = New System.Drawing.Point(627, 44)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(20, 2)
        Me.Panel21.TabIndex = 9
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label76.Location = New System.Drawing.Point(223, 28)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(39, 13)
        Me.Label76.TabIndex = 1381
        Me.Label76.Text = "Duben"
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel20.ForeColor = System.Drawing.Color.White
        Me.Panel20.Location = New System.Drawing.Point(569, 44)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(20, 2)
        Me.Panel20.TabIndex = 8
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label75.Location = New System.Drawing.Point(164, 28)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(41, 13)
        Me.Label75.TabIndex = 1380
        Me.Label75.Text = "Březen"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel19.ForeColor = System.Drawing.Color.White
        Me.Panel19.Location = New System.Drawing.Point(511, 44)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(20, 2)
        Me.Panel19.TabIndex = 7
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label74.Location = New System.Drawing.Point(112, 28)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(30, 13)
        Me.Label74.TabIndex = 1379
        Me.Label74.Text = "Únor"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel18.ForeColor = System.Drawing.Color.White
        Me.Panel18.Location = New System.Drawing.Point(453, 44)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(20, 2)
        Me.Panel18.TabIndex = 6
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel17.ForeColor = System.Drawing.Color.White
        Me.Panel17.Location = New System.Drawing.Point(395, 44)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(20, 2)
        Me.Panel17.TabIndex = 5
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel16.ForeColor = System.Drawing.Color.White
        Me.Panel16.Location = New System.Drawing.Point(337, 44)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(20, 2)
        Me.Panel16.TabIndex = 4
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel15.ForeColor = System.Drawing.Color.White
        Me.Panel15.Location = New System.Drawing.Point(279, 44)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(20, 2)
        Me.Panel15.TabIndex = 3
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel9.ForeColor = System.Drawing.Color.White
        Me.Panel9.Location = New System.Drawing.Point(47, 44)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(20, 2)
        Me.Panel9.TabIndex = 0
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel13.ForeColor = System.Drawing.Color.White
        Me.Panel13.Location = New System.Drawing.Point(221, 44)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(20, 2)
        Me.Panel13.TabIndex = 2
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel10.ForeColor = System.Drawing.Color.White
        Me.Panel10.Location = New System.Drawing.Point(105, 44)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(20, 2)
        Me.Panel10.TabIndex = 1
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel11.ForeColor = System.Drawing.Color.White
        Me.Panel11.Location = New System.Drawing.Point(163, 44)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(20, 2)
        Me.Panel11.TabIndex = 2
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ComboBox3)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox9.Controls.Add(Me.Label106)
        Me.GroupBox9.Controls.Add(Me.DatetOd)
        Me.GroupBox9.Controls.Add(Me.DatetDo)
        Me.GroupBox9.Controls.Add(Me.Label104)
        Me.GroupBox9.Controls.Add(Me.Label105)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(167, 352)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(430, 100)
        Me.GroupBox9.TabIndex = 1416
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Filtr"
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Vše", "Leden", "Únor", "Březen", "Duben", "Květen", "Červen", "Červenec", "Srpen", "Září", "Říjen", "Listopad", "Prosinec"})
    End Sub

End Class
