Partial Class Nastaveni
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        CType(Me.ZastvarnaVysledkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastvarnaVysledky1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VaPVysledky1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VaPVysledkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomiseVysledkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomiseVysledky1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodVysledkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodVysledky1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastvarnaVysledky11BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavrnaVysledkyZrusenoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaVysledkyPrevedenoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VaPVysledkyZrusenoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomiseVysledky2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomiseVysledky21BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VaPVysledkySklademBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodVysledky11BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VysledkyPokladnaUrokyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage23)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(160, 21)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(792, 566)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(784, 537)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = " NASTAVENÍ"
        '
        'TabControl2
        '
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPageEET)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(3, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(778, 531)
        Me.TabControl2.TabIndex = 1
        '
        'TabPage9
        '
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.Controls.Add(Me.GroupBox16)
        Me.TabPage9.Controls.Add(Me.GroupBox14)
        Me.TabPage9.Controls.Add(Me.GroupBox13)
        Me.TabPage9.Controls.Add(Me.GroupBox2)
        Me.TabPage9.Controls.Add(Me.GroupBox1)
        Me.TabPage9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabPage9.Location = New System.Drawing.Point(4, 28)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(770, 499)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "Zastavárna"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.tz07)
        Me.GroupBox16.Controls.Add(Me.tlAno)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(276, 407)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(218, 74)
        Me.GroupBox16.TabIndex = 1281
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Počítat úrok z úroků ?"
        '
        'tz07
        '
        Me.tz07.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZUrokZUrokuNastaveni", True))
        Me.tz07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tz07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tz07.Location = New System.Drawing.Point(128, 31)
        Me.tz07.Name = "tz07"
        Me.tz07.ReadOnly = True
        Me.tz07.Size = New System.Drawing.Size(60, 20)
        Me.tz07.TabIndex = 13
        Me.tz07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NastaveniBindingSource
        '
        Me.NastaveniBindingSource.DataMember = "Nastaveni"
        Me.NastaveniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tlAno
        '
        Me.tlAno.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tlAno.Location = New System.Drawing.Point(32, 28)
        Me.tlAno.Name = "tlAno"
        Me.tlAno.Size = New System.Drawing.Size(90, 25)
        Me.tlAno.TabIndex = 4
        Me.tlAno.Text = "Ano / Ne"
        Me.tlAno.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.P7)
        Me.GroupBox14.Controls.Add(Me.P5)
        Me.GroupBox14.Controls.Add(Me.P4)
        Me.GroupBox14.Controls.Add(Me.P3)
        Me.GroupBox14.Controls.Add(Me.P2)
        Me.GroupBox14.Controls.Add(Me.P1)
        Me.GroupBox14.Controls.Add(Me.P6)
        Me.GroupBox14.Controls.Add(Me.TrackBar1)
        Me.GroupBox14.Controls.Add(Me.DataGridView5)
        Me.GroupBox14.Controls.Add(Me.TextBox24)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(275, 10)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(218, 378)
        Me.GroupBox14.TabIndex = 1280
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Hodnocení"
        '
        'P7
        '
        Me.P7.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P7.Controls.Add(Me.Label60)
        Me.P7.ForeColor = System.Drawing.Color.Maroon
        Me.P7.Location = New System.Drawing.Point(166, 318)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(31, 17)
        Me.P7.TabIndex = 1468
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label60.Location = New System.Drawing.Point(0, 2)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(29, 12)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "STOP"
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5.Location = New System.Drawing.Point(121, 318)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(24, 17)
        Me.P5.TabIndex = 1466
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P4.Location = New System.Drawing.Point(97, 318)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(24, 17)
        Me.P4.TabIndex = 1465
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P3.Location = New System.Drawing.Point(73, 318)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(24, 17)
        Me.P3.TabIndex = 1464
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P2.Location = New System.Drawing.Point(49, 318)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(24, 17)
        Me.P2.TabIndex = 1463
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1.Controls.Add(Me.Label61)
        Me.P1.Location = New System.Drawing.Point(22, 318)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(27, 17)
        Me.P1.TabIndex = 1462
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label61.Location = New System.Drawing.Point(4, 2)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(18, 12)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "OK"
        '
        'P6
        '
        Me.P6.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P6.Location = New System.Drawing.Point(145, 318)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(24, 17)
        Me.P6.TabIndex = 1467
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.LargeChange = 4
        Me.TrackBar1.Location = New System.Drawing.Point(23, 329)
        Me.TrackBar1.Maximum = 6
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(172, 45)
        Me.TrackBar1.TabIndex = 1461
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToOrderColumns = True
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DataGridView5.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PoziceHodnoceniDataGridViewTextBoxColumn, Me.ProcentHodnoceniDataGridViewTextBoxColumn})
        Me.DataGridView5.DataSource = Me.HodnoceniBindingSource
        Me.DataGridView5.Location = New System.Drawing.Point(27, 123)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.RowHeadersWidth = 20
        Me.DataGridView5.Size = New System.Drawing.Size(164, 178)
        Me.DataGridView5.TabIndex = 0
        '
        'PoziceHodnoceniDataGridViewTextBoxColumn
        '
        Me.PoziceHodnoceniDataGridViewTextBoxColumn.DataPropertyName = "PoziceHodnoceni"
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PoziceHodnoceniDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.PoziceHodnoceniDataGridViewTextBoxColumn.HeaderText = "Pozice"
        Me.PoziceHodnoceniDataGridViewTextBoxColumn.Name = "PoziceHodnoceniDataGridViewTextBoxColumn"
        Me.PoziceHodnoceniDataGridViewTextBoxColumn.ReadOnly = True
        Me.PoziceHodnoceniDataGridViewTextBoxColumn.Width = 70
        '
        'ProcentHodnoceniDataGridViewTextBoxColumn
        '
        Me.ProcentHodnoceniDataGridViewTextBoxColumn.DataPropertyName = "ProcentHodnoceni"
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ProcentHodnoceniDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.ProcentHodnoceniDataGridViewTextBoxColumn.HeaderText = "%"
        Me.ProcentHodnoceniDataGridViewTextBoxColumn.Name = "ProcentHodnoceniDataGridViewTextBoxColumn"
        Me.ProcentHodnoceniDataGridViewTextBoxColumn.Width = 50
        '
        'HodnoceniBindingSource
        '
        Me.HodnoceniBindingSource.DataMember = "Hodnoceni"
        Me.HodnoceniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox24.Location = New System.Drawing.Point(27, 31)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(164, 82)
        Me.TextBox24.TabIndex = 2
        Me.TextBox24.Text = "Hodnotí poměr ukončených a neukončených zástav. Pozice číslo 6(Stop) znamená, že z" & _
    "ákazník si zboží nevyzvedává a tudíž dostane nejnižší půjčku."
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TextBox79)
        Me.GroupBox13.Controls.Add(Me.TextBox34)
        Me.GroupBox13.Controls.Add(Me.Label59)
        Me.GroupBox13.Controls.Add(Me.TextBox31)
        Me.GroupBox13.Controls.Add(Me.Button4)
        Me.GroupBox13.Controls.Add(Me.Label31)
        Me.GroupBox13.Controls.Add(Me.TextBox32)
        Me.GroupBox13.Controls.Add(Me.TextBox33)
        Me.GroupBox13.Controls.Add(Me.TextBox62)
        Me.GroupBox13.Controls.Add(Me.Label55)
        Me.GroupBox13.Controls.Add(Me.Label56)
        Me.GroupBox13.Controls.Add(Me.ComboBox2)
        Me.GroupBox13.Controls.Add(Me.TextBox115)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(518, 10)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(218, 232)
        Me.GroupBox13.TabIndex = 1275
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "VIP Zastavárna - podmínky"
        '
        'TextBox79
        '
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox79.Location = New System.Drawing.Point(187, 188)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.ReadOnly = True
        Me.TextBox79.Size = New System.Drawing.Size(28, 13)
        Me.TextBox79.TabIndex = 32
        Me.TextBox79.Text = "Ks"
        Me.TextBox79.Visible = False
        '
        'TextBox34
        '
        Me.TextBox34.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "OVIPPocetSmluv", True))
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox34.Location = New System.Drawing.Point(96, 185)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(88, 20)
        Me.TextBox34.TabIndex = 29
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox34.Visible = False
        '
        'Label59
        '
        Me.Label59.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(12, 188)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(78, 13)
        Me.Label59.TabIndex = 31
        Me.Label59.Text = "Minimum smluv"
        Me.Label59.Visible = False
        '
        'TextBox31
        '
        Me.TextBox31.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "OVIP", True))
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(124, 92)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(60, 20)
        Me.TextBox31.TabIndex = 28
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Button4.Location = New System.Drawing.Point(28, 89)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 25)
        Me.Button4.TabIndex = 27
        Me.Button4.Text = "Ano / Ne"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(25, 73)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(116, 13)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "Používat VIP výhody ?"
        '
        'TextBox32
        '
        Me.TextBox32.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "OVIPSkupina", True))
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox32.Location = New System.Drawing.Point(96, 133)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(70, 20)
        Me.TextBox32.TabIndex = 20
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox32.Visible = False
        '
        'TextBox33
        '
        Me.TextBox33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "OVIPMinCastka", True))
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox33.Location = New System.Drawing.Point(96, 159)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(88, 20)
        Me.TextBox33.TabIndex = 22
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox33.Visible = False
        '
        'TextBox62
        '
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox62.Location = New System.Drawing.Point(187, 162)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(28, 13)
        Me.TextBox62.TabIndex = 23
        Me.TextBox62.Text = "Kč"
        Me.TextBox62.Visible = False
        '
        'Label55
        '
        Me.Label55.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(51, 136)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(39, 13)
        Me.Label55.TabIndex = 21
        Me.Label55.Text = "Pozice"
        Me.Label55.Visible = False
        '
        'Label56
        '
        Me.Label56.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(42, 162)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(48, 13)
        Me.Label56.TabIndex = 25
        Me.Label56.Text = "Minimum"
        Me.Label56.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBox2.Location = New System.Drawing.Point(96, 133)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox2.TabIndex = 33
        Me.ComboBox2.Visible = False
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox115.Location = New System.Drawing.Point(27, 29)
        Me.TextBox115.Multiline = True
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.ReadOnly = True
        Me.TextBox115.Size = New System.Drawing.Size(164, 41)
        Me.TextBox115.TabIndex = 34
        Me.TextBox115.Text = "Podmínky zařazení zákazníka mezi VIP klienty."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DnuZastavyDataGridView)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(518, 248)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(218, 233)
        Me.GroupBox2.TabIndex = 1272
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Zastavárna - výpočet úroků"
        '
        'DnuZastavyDataGridView
        '
        Me.DnuZastavyDataGridView.AutoGenerateColumns = False
        Me.DnuZastavyDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DnuZastavyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DnuZastavyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.ProcentVIP})
        Me.DnuZastavyDataGridView.DataSource = Me.DnuZastavyBindingSource
        Me.DnuZastavyDataGridView.Location = New System.Drawing.Point(21, 39)
        Me.DnuZastavyDataGridView.Name = "DnuZastavyDataGridView"
        Me.DnuZastavyDataGridView.RowHeadersWidth = 20
        Me.DnuZastavyDataGridView.Size = New System.Drawing.Size(176, 161)
        Me.DnuZastavyDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Dnu"
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn3.HeaderText = "Dnů"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Procent"
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn5.HeaderText = "%"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'ProcentVIP
        '
        Me.ProcentVIP.DataPropertyName = "ProcentVIP"
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ProcentVIP.DefaultCellStyle = DataGridViewCellStyle26
        Me.ProcentVIP.HeaderText = "% VIP"
        Me.ProcentVIP.Name = "ProcentVIP"
        Me.ProcentVIP.Width = 50
        '
        'DnuZastavyBindingSource
        '
        Me.DnuZastavyBindingSource.DataMember = "DnuZastavy"
        Me.DnuZastavyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label149)
        Me.GroupBox1.Controls.Add(Me.tZobrVraceno)
        Me.GroupBox1.Controls.Add(Me.tlZobrVraceno)
        Me.GroupBox1.Controls.Add(Me.tAutoPr)
        Me.GroupBox1.Controls.Add(Me.tlProdlAuto)
        Me.GroupBox1.Controls.Add(Me.Label148)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox15)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TextBox12)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tz01)
        Me.GroupBox1.Controls.Add(Me.tz06)
        Me.GroupBox1.Controls.Add(Me.tz08)
        Me.GroupBox1.Controls.Add(Me.tz04)
        Me.GroupBox1.Controls.Add(Me.tz05)
        Me.GroupBox1.Controls.Add(Me.TextBox30)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.TextBox14)
        Me.GroupBox1.Controls.Add(Me.tz02)
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(Me.TextBox11)
        Me.GroupBox1.Controls.Add(Me.TextBox10)
        Me.GroupBox1.Controls.Add(Me.tz03)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.tz09)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(28, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(218, 471)
        Me.GroupBox1.TabIndex = 1271
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Zastavárna"
        '
        'Label149
        '
        Me.Label149.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label149.Location = New System.Drawing.Point(11, 327)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(93, 13)
        Me.Label149.TabIndex = 32
        Me.Label149.Text = "vrácenou částku?"
        '
        'tZobrVraceno
        '
        Me.tZobrVraceno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZOstatni2Nastaveni", True))
        Me.tZobrVraceno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tZobrVraceno.Location = New System.Drawing.Point(121, 350)
        Me.tZobrVraceno.Name = "tZobrVraceno"
        Me.tZobrVraceno.ReadOnly = True
        Me.tZobrVraceno.Size = New System.Drawing.Size(60, 20)
        Me.tZobrVraceno.TabIndex = 31
        Me.tZobrVraceno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tlZobrVraceno
        '
        Me.tlZobrVraceno.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tlZobrVraceno.Location = New System.Drawing.Point(25, 347)
        Me.tlZobrVraceno.Name = "tlZobrVraceno"
        Me.tlZobrVraceno.Size = New System.Drawing.Size(90, 25)
        Me.tlZobrVraceno.TabIndex = 30
        Me.tlZobrVraceno.Text = "Ano / Ne"
        Me.tlZobrVraceno.UseVisualStyleBackColor = True
        '
        'tAutoPr
        '
        Me.tAutoPr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZOstatniNastaveni", True))
        Me.tAutoPr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tAutoPr.Location = New System.Drawing.Point(121, 279)
        Me.tAutoPr.Name = "tAutoPr"
        Me.tAutoPr.ReadOnly = True
        Me.tAutoPr.Size = New System.Drawing.Size(60, 20)
        Me.tAutoPr.TabIndex = 16
        Me.tAutoPr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tlProdlAuto
        '
        Me.tlProdlAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tlProdlAuto.Location = New System.Drawing.Point(25, 276)
        Me.tlProdlAuto.Name = "tlProdlAuto"
        Me.tlProdlAuto.Size = New System.Drawing.Size(90, 25)
        Me.tlProdlAuto.TabIndex = 15
        Me.tlProdlAuto.Text = "Ano / Ne"
        Me.tlProdlAuto.UseVisualStyleBackColor = True
        '
        'Label148
        '
        Me.Label148.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label148.Location = New System.Drawing.Point(9, 256)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(131, 13)
        Me.Label148.TabIndex = 29
        Me.Label148.Text = "Automatické prodlužování"
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox4.Location = New System.Drawing.Point(183, 423)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(28, 13)
        Me.TextBox4.TabIndex = 28
        Me.TextBox4.Text = "Dnů"
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(19, 423)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Převedení do VaP"
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZPrevodDoVaPNastaveni", True))
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox15.Location = New System.Drawing.Point(121, 420)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(60, 20)
        Me.TextBox15.TabIndex = 27
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(11, 312)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(156, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Zobrazovat na smlouvě úroky a"
        '
        'TextBox12
        '
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox12.Location = New System.Drawing.Point(183, 219)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(28, 13)
        Me.TextBox12.TabIndex = 17
        Me.TextBox12.Text = "Kč"
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox8.Location = New System.Drawing.Point(183, 397)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(28, 13)
        Me.TextBox8.TabIndex = 13
        Me.TextBox8.Text = "Dnů"
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(22, 219)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Minimální poplatek"
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(22, 397)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Termín propadnutí"
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(43, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Číslo smlouvy"
        '
        'tz01
        '
        Me.tz01.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZSmlouvaNastaveni", True))
        Me.tz01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tz01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tz01.Location = New System.Drawing.Point(121, 28)
        Me.tz01.Name = "tz01"
        Me.tz01.Size = New System.Drawing.Size(80, 20)
        Me.tz01.TabIndex = 1
        '
        'tz06
        '
        Me.tz06.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZPoplatekNastaveni", True))
        Me.tz06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tz06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tz06.Location = New System.Drawing.Point(121, 216)
        Me.tz06.Name = "tz06"
        Me.tz06.Size = New System.Drawing.Size(60, 20)
        Me.tz06.TabIndex = 12
        Me.tz06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tz08
        '
        Me.tz08.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZPropadnutiNastaveni", True))
        Me.tz08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tz08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tz08.Location = New System.Drawing.Point(121, 394)
        Me.tz08.Name = "tz08"
        Me.tz08.Size = New System.Drawing.Size(60, 20)
        Me.tz08.TabIndex = 12
        Me.tz08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tz04
        '
        Me.tz04.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZZlatoNastaveni", True))
        Me.tz04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tz04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tz04.Location = New System.Drawing.Point(121, 68)
        Me.tz04.Name = "tz04"
        Me.tz04.Size = New System.Drawing.Size(60, 20)
        Me.tz04.TabIndex = 2
        Me.tz04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tz05
        '
        Me.tz05.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZZlatoZlokyNastaveni", True))
        Me.tz05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tz05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tz05.Location = New System.Drawing.Point(121, 94)
        Me.tz05.Name = "tz05"
        Me.tz05.Size = New System.Drawing.Size(60, 20)
        Me.tz05.TabIndex = 6
        Me.tz05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox30
        '
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox30.Location = New System.Drawing.Point(183, 175)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(28, 13)
        Me.TextBox30.TabIndex = 21
        Me.TextBox30.Text = "Kč"
        '
        'Label36
        '
        Me.Label36.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(40, 175)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(75, 13)
        Me.Label36.TabIndex = 22
        Me.Label36.Text = "Stříbro zlomky"
        '
        'TextBox14
        '
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox14.Location = New System.Drawing.Point(183, 149)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(28, 13)
        Me.TextBox14.TabIndex = 19
        Me.TextBox14.Text = "Kč"
        '
        'tz02
        '
        Me.tz02.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZZlatoMaxNastaveni", True))
        Me.tz02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tz02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tz02.Location = New System.Drawing.Point(121, 120)
        Me.tz02.Name = "tz02"
        Me.tz02.Size = New System.Drawing.Size(60, 20)
        Me.tz02.TabIndex = 7
        Me.tz02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox9
        '
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox9.Location = New System.Drawing.Point(183, 123)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(28, 13)
        Me.TextBox9.TabIndex = 14
        Me.TextBox9.Text = "Kč"
        '
        'TextBox11
        '
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox11.Location = New System.Drawing.Point(183, 71)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(28, 13)
        Me.TextBox11.TabIndex = 16
        Me.TextBox11.Text = "Kč"
        '
        'TextBox10
        '
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox10.Location = New System.Drawing.Point(183, 97)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(28, 13)
        Me.TextBox10.TabIndex = 15
        Me.TextBox10.Text = "Kč"
        '
        'tz03
        '
        Me.tz03.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZStribroNastaveni", True))
        Me.tz03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tz03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tz03.Location = New System.Drawing.Point(121, 146)
        Me.tz03.Name = "tz03"
        Me.tz03.Size = New System.Drawing.Size(60, 20)
        Me.tz03.TabIndex = 18
        Me.tz03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(9, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Maximálně za ZLATO"
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(75, 149)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Stříbro"
        '
        'tz09
        '
        Me.tz09.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZStribroZlomkyNastaveni", True))
        Me.tz09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tz09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tz09.Location = New System.Drawing.Point(121, 172)
        Me.tz09.Name = "tz09"
        Me.tz09.Size = New System.Drawing.Size(60, 20)
        Me.tz09.TabIndex = 20
        Me.tz09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(87, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Zlato"
        '
        'Label35
        '
        Me.Label35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(52, 97)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(66, 13)
        Me.Label35.TabIndex = 17
        Me.Label35.Text = "Zlato zlomky"
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.GroupBox5)
        Me.TabPage13.Controls.Add(Me.GroupBox3)
        Me.TabPage13.Controls.Add(Me.GroupBox15)
        Me.TabPage13.Controls.Add(Me.GroupBox4)
        Me.TabPage13.Controls.Add(Me.GroupBox8)
        Me.TabPage13.Controls.Add(Me.GroupBox7)
        Me.TabPage13.Controls.Add(Me.GroupBox6)
        Me.TabPage13.Controls.Add(Me.GroupBox18)
        Me.TabPage13.Controls.Add(Me.GroupBox24)
        Me.TabPage13.Location = New System.Drawing.Point(4, 28)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(770, 499)
        Me.TabPage13.TabIndex = 4
        Me.TabPage13.Text = "Výkup a prodej - Komise - Maloobchod - Pokladna - Obecné"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Label10)
    End Sub

End Class
