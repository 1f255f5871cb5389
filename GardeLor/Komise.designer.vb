Partial Class Komise
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Komise))
        Me.tlProdat = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txSmlouvaZastavarny = New System.Windows.Forms.TextBox()
        Me.Komise2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.txStavZastavarna = New System.Windows.Forms.TextBox()
        Me.tlVymazatPolozku = New System.Windows.Forms.Button()
        Me.Komise2DataGridView = New System.Windows.Forms.DataGridView()
        Me.IDKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PredmetKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CelkemVraceno = New System.Windows.Forms.TextBox()
        Me.KomiseSoucetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CelkemPujceno = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txVratit = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txDoporucenyProdej = New System.Windows.Forms.TextBox()
        Me.txPoplatek = New System.Windows.Forms.TextBox()
        Me.txVykup = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.webSearch = New System.Windows.Forms.Button()
        Me.txVyrobniCislo = New System.Windows.Forms.TextBox()
        Me.txPoznamka = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabZlato = New System.Windows.Forms.TabPage()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txKusuKovu = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txKcZaGram = New System.Windows.Forms.TextBox()
        Me.txGramu = New System.Windows.Forms.TextBox()
        Me.DetailZlato = New System.Windows.Forms.CheckedListBox()
        Me.RyzostZlato = New System.Windows.Forms.ListBox()
        Me.VecZlato = New System.Windows.Forms.ListBox()
        Me.TabMobil = New System.Windows.Forms.TabPage()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.DetailMobil = New System.Windows.Forms.CheckedListBox()
        Me.txCisloMobil = New System.Windows.Forms.TextBox()
        Me.txPinMobil = New System.Windows.Forms.TextBox()
        Me.txKreditMobil = New System.Windows.Forms.TextBox()
        Me.TabPrislusenstvi = New System.Windows.Forms.TabPage()
        Me.CheckedListBox5 = New System.Windows.Forms.CheckedListBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txPredmet = New System.Windows.Forms.TextBox()
        Me.txSkupina = New System.Windows.Forms.TextBox()
        Me.LbPredmet = New System.Windows.Forms.ComboBox()
        Me.KomisePredmetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LbSkupina = New System.Windows.Forms.ComboBox()
        Me.SkupinyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txPrislusenstvi = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txDatumZruseni = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txDatumPrevedeni = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txDatumVyplaceni = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txDatumZastavy = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TiskSmlouvy = New System.Windows.Forms.ToolStripMenuItem()
        Me.VlozitPoznamku = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZrusitSmlouvu = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlReklamace = New System.Windows.Forms.Button()
        Me.tlUlozit = New System.Windows.Forms.Button()
        Me.PokladnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NastaveniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter()
        Me.NastaveniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InfoFyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter()
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog2 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog3 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDialog3 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.InfoFyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PokladnaTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaTableAdapter()
        Me.SkupinyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.SkupinyTableAdapter()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager()
        Me.AdresarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.AdresarTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.AdresarTableAdapter()
        Me.PageSetupDialog3 = New System.Windows.Forms.PageSetupDialog()
        Me.KomiseDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KomiseDetailTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.KomiseDetailTableAdapter()
        Me.KomisePredmetTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.KomisePredmetTableAdapter()
        Me.KomiseSoucetTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.KomiseSoucetTableAdapter()
        Me.Komise2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Komise2TableAdapter()
        Me.tlVyplatit = New System.Windows.Forms.Button()
        Me.tlVratit = New System.Windows.Forms.Button()
        Me.tPoznamka2 = New System.Windows.Forms.TextBox()
        Me.tUlozit = New System.Windows.Forms.Button()
        Me.IDAdresar1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDAdresar1TableAdapter()
        Me.IDAdresar1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDPokladny1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDPokladny1TableAdapter()
        Me.IDPokladny1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDKomise1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDKomise1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDKomise1TableAdapter()
        Me.GBZakaznik = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.A72 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.A71 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.A11 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.A9 = New System.Windows.Forms.TextBox()
        Me.A12 = New System.Windows.Forms.TextBox()
        Me.A10 = New System.Windows.Forms.TextBox()
        Me.A8 = New System.Windows.Forms.TextBox()
        Me.A3 = New System.Windows.Forms.TextBox()
        Me.A7 = New System.Windows.Forms.TextBox()
        Me.A6 = New System.Windows.Forms.TextBox()
        Me.A5 = New System.Windows.Forms.TextBox()
        Me.A4 = New System.Windows.Forms.TextBox()
        CType(Me.Komise2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Komise2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.KomiseSoucetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabZlato.SuspendLayout()
        Me.TabMobil.SuspendLayout()
        Me.TabPrislusenstvi.SuspendLayout()
        CType(Me.KomisePredmetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SkupinyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdresarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomiseDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDAdresar1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDPokladny1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDKomise1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBZakaznik.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlProdat
        '
        Me.tlProdat.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlProdat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlProdat.ForeColor = System.Drawing.Color.White
        Me.tlProdat.Location = New System.Drawing.Point(712, 283)
        Me.tlProdat.Name = "tlProdat"
        Me.tlProdat.Size = New System.Drawing.Size(60, 25)
        Me.tlProdat.TabIndex = 1522
        Me.tlProdat.Text = "Prodat"
        Me.tlProdat.UseVisualStyleBackColor = False
        Me.tlProdat.Visible = False
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(587, 9)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 13)
        Me.Label33.TabIndex = 1521
        Me.Label33.Text = "Stav:"
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(402, 9)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(57, 13)
        Me.Label32.TabIndex = 1520
        Me.Label32.Text = "Smluva č.:"
        '
        'txSmlouvaZastavarny
        '
        Me.txSmlouvaZastavarny.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txSmlouvaZastavarny.BackColor = System.Drawing.SystemColors.Control
        Me.txSmlouvaZastavarny.Cursor = System.Windows.Forms.Cursors.No
        Me.txSmlouvaZastavarny.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "SmlouvaKomise", True))
        Me.txSmlouvaZastavarny.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txSmlouvaZastavarny.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txSmlouvaZastavarny.Location = New System.Drawing.Point(463, 5)
        Me.txSmlouvaZastavarny.Name = "txSmlouvaZastavarny"
        Me.txSmlouvaZastavarny.ReadOnly = True
        Me.txSmlouvaZastavarny.Size = New System.Drawing.Size(110, 20)
        Me.txSmlouvaZastavarny.TabIndex = 1518
        Me.txSmlouvaZastavarny.TabStop = False
        '
        'Komise2BindingSource
        '
        Me.Komise2BindingSource.DataMember = "Komise2"
        Me.Komise2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txStavZastavarna
        '
        Me.txStavZastavarna.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txStavZastavarna.BackColor = System.Drawing.SystemColors.Control
        Me.txStavZastavarna.Cursor = System.Windows.Forms.Cursors.No
        Me.txStavZastavarna.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "StavKomise", True))
        Me.txStavZastavarna.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txStavZastavarna.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txStavZastavarna.Location = New System.Drawing.Point(625, 5)
        Me.txStavZastavarna.Name = "txStavZastavarna"
        Me.txStavZastavarna.ReadOnly = True
        Me.txStavZastavarna.Size = New System.Drawing.Size(144, 20)
        Me.txStavZastavarna.TabIndex = 1519
        Me.txStavZastavarna.TabStop = False
        '
        'tlVymazatPolozku
        '
        Me.tlVymazatPolozku.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlVymazatPolozku.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlVymazatPolozku.ForeColor = System.Drawing.Color.White
        Me.tlVymazatPolozku.Location = New System.Drawing.Point(552, 283)
        Me.tlVymazatPolozku.Name = "tlVymazatPolozku"
        Me.tlVymazatPolozku.Size = New System.Drawing.Size(60, 25)
        Me.tlVymazatPolozku.TabIndex = 1516
        Me.tlVymazatPolozku.Text = "Vymazat"
        Me.tlVymazatPolozku.UseVisualStyleBackColor = False
        Me.tlVymazatPolozku.Visible = False
        '
        'Komise2DataGridView
        '
        Me.Komise2DataGridView.AllowUserToAddRows = False
        Me.Komise2DataGridView.AllowUserToDeleteRows = False
        Me.Komise2DataGridView.AutoGenerateColumns = False
        Me.Komise2DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Komise2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Komise2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDKomiseDataGridViewTextBoxColumn, Me.PredmetKomiseDataGridViewTextBoxColumn})
        Me.Komise2DataGridView.DataSource = Me.Komise2BindingSource
        Me.Komise2DataGridView.Enabled = False
        Me.Komise2DataGridView.Location = New System.Drawing.Point(553, 422)
        Me.Komise2DataGridView.Name = "Komise2DataGridView"
        Me.Komise2DataGridView.ReadOnly = True
        Me.Komise2DataGridView.RowHeadersWidth = 20
        Me.Komise2DataGridView.Size = New System.Drawing.Size(219, 106)
        Me.Komise2DataGridView.TabIndex = 1515
        '
        'IDKomiseDataGridViewTextBoxColumn
        '
        Me.IDKomiseDataGridViewTextBoxColumn.DataPropertyName = "ID-Komise"
        Me.IDKomiseDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDKomiseDataGridViewTextBoxColumn.Name = "IDKomiseDataGridViewTextBoxColumn"
        Me.IDKomiseDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDKomiseDataGridViewTextBoxColumn.Width = 30
        '
        'PredmetKomiseDataGridViewTextBoxColumn
        '
        Me.PredmetKomiseDataGridViewTextBoxColumn.DataPropertyName = "PredmetKomise"
        Me.PredmetKomiseDataGridViewTextBoxColumn.HeaderText = "Předmět"
        Me.PredmetKomiseDataGridViewTextBoxColumn.Name = "PredmetKomiseDataGridViewTextBoxColumn"
        Me.PredmetKomiseDataGridViewTextBoxColumn.ReadOnly = True
        Me.PredmetKomiseDataGridViewTextBoxColumn.Width = 150
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CelkemVraceno)
        Me.GroupBox4.Controls.Add(Me.CelkemPujceno)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(552, 335)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(221, 77)
        Me.GroupBox4.TabIndex = 1514
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Celkem na smlouvě"
        '
        'CelkemVraceno
        '
        Me.CelkemVraceno.BackColor = System.Drawing.SystemColors.Control
        Me.CelkemVraceno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KomiseSoucetBindingSource, "ProdejKomise3", True))
        Me.CelkemVraceno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CelkemVraceno.Location = New System.Drawing.Point(82, 49)
        Me.CelkemVraceno.Multiline = True
        Me.CelkemVraceno.Name = "CelkemVraceno"
        Me.CelkemVraceno.ReadOnly = True
        Me.CelkemVraceno.Size = New System.Drawing.Size(124, 20)
        Me.CelkemVraceno.TabIndex = 1465
        Me.CelkemVraceno.TabStop = False
        Me.CelkemVraceno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KomiseSoucetBindingSource
        '
        Me.KomiseSoucetBindingSource.DataMember = "KomiseSoucet"
        Me.KomiseSoucetBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'CelkemPujceno
        '
        Me.CelkemPujceno.BackColor = System.Drawing.SystemColors.Control
        Me.CelkemPujceno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KomiseSoucetBindingSource, "NakupKomise1", True))
        Me.CelkemPujceno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CelkemPujceno.Location = New System.Drawing.Point(82, 23)
        Me.CelkemPujceno.Multiline = True
        Me.CelkemPujceno.Name = "CelkemPujceno"
        Me.CelkemPujceno.ReadOnly = True
        Me.CelkemPujceno.Size = New System.Drawing.Size(124, 20)
        Me.CelkemPujceno.TabIndex = 1466
        Me.CelkemPujceno.TabStop = False
        Me.CelkemPujceno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(15, 26)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(61, 13)
        Me.Label39.TabIndex = 1468
        Me.Label39.Text = "Vykoupeno"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(39, 52)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(37, 13)
        Me.Label36.TabIndex = 1467
        Me.Label36.Text = "Prodej"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox3.Controls.Add(Me.txVratit)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.txDoporucenyProdej)
        Me.GroupBox3.Controls.Add(Me.txPoplatek)
        Me.GroupBox3.Controls.Add(Me.txVykup)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Green
        Me.GroupBox3.Location = New System.Drawing.Point(552, 93)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(219, 175)
        Me.GroupBox3.TabIndex = 1513
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Výpočet"
        '
        'txVratit
        '
        Me.txVratit.BackColor = System.Drawing.SystemColors.Window
        Me.txVratit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "ProdejKomise", True))
        Me.txVratit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txVratit.Location = New System.Drawing.Point(95, 127)
        Me.txVratit.Name = "txVratit"
        Me.txVratit.ReadOnly = True
        Me.txVratit.Size = New System.Drawing.Size(111, 22)
        Me.txVratit.TabIndex = 1465
        Me.txVratit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Green
        Me.Label28.Location = New System.Drawing.Point(29, 127)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 20)
        Me.Label28.TabIndex = 1464
        Me.Label28.Text = "Prodej"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(8, 63)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(97, 13)
        Me.Label27.TabIndex = 1463
        Me.Label27.Text = "Doporučený prodej"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(63, 89)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(42, 13)
        Me.Label29.TabIndex = 1461
        Me.Label29.Text = "Provize"
        '
        'txDoporucenyProdej
        '
        Me.txDoporucenyProdej.BackColor = System.Drawing.SystemColors.Control
        Me.txDoporucenyProdej.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "DoporucenyKomise", True))
        Me.txDoporucenyProdej.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txDoporucenyProdej.Location = New System.Drawing.Point(111, 59)
        Me.txDoporucenyProdej.Name = "txDoporucenyProdej"
        Me.txDoporucenyProdej.ReadOnly = True
        Me.txDoporucenyProdej.Size = New System.Drawing.Size(95, 20)
        Me.txDoporucenyProdej.TabIndex = 32
        Me.txDoporucenyProdej.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txPoplatek
        '
        Me.txPoplatek.BackColor = System.Drawing.SystemColors.Control
        Me.txPoplatek.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "RabatKomise", True))
        Me.txPoplatek.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPoplatek.Location = New System.Drawing.Point(111, 86)
        Me.txPoplatek.Name = "txPoplatek"
        Me.txPoplatek.ReadOnly = True
        Me.txPoplatek.Size = New System.Drawing.Size(95, 20)
        Me.txPoplatek.TabIndex = 1459
        Me.txPoplatek.TabStop = False
        Me.txPoplatek.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txVykup
        '
        Me.txVykup.BackColor = System.Drawing.SystemColors.Window
        Me.txVykup.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "NakupKomise", True))
        Me.txVykup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txVykup.Location = New System.Drawing.Point(111, 32)
        Me.txVykup.Name = "txVykup"
        Me.txVykup.ReadOnly = True
        Me.txVykup.Size = New System.Drawing.Size(95, 20)
        Me.txVykup.TabIndex = 31
        Me.txVykup.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(16, 35)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(89, 13)
        Me.Label26.TabIndex = 1462
        Me.Label26.Text = "Čáskta komitenta"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox2.Controls.Add(Me.webSearch)
        Me.GroupBox2.Controls.Add(Me.txVyrobniCislo)
        Me.GroupBox2.Controls.Add(Me.txPoznamka)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.TabControl1)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.txPredmet)
        Me.GroupBox2.Controls.Add(Me.txSkupina)
        Me.GroupBox2.Controls.Add(Me.LbPredmet)
        Me.GroupBox2.Controls.Add(Me.LbSkupina)
        Me.GroupBox2.Controls.Add(Me.txPrislusenstvi)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Green
        Me.GroupBox2.Location = New System.Drawing.Point(242, 93)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(295, 437)
        Me.GroupBox2.TabIndex = 1511
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Předmět"
        '
        'webSearch
        '
        Me.webSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.webSearch.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.webSearch.ForeColor = System.Drawing.Color.White
        Me.webSearch.Location = New System.Drawing.Point(257, 20)
        Me.webSearch.Name = "webSearch"
        Me.webSearch.Size = New System.Drawing.Size(25, 25)
        Me.webSearch.TabIndex = 1478
        Me.webSearch.Text = "..."
        Me.webSearch.UseVisualStyleBackColor = False
        '
        'txVyrobniCislo
        '
        Me.txVyrobniCislo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "SerioveCisloKomise", True))
        Me.txVyrobniCislo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txVyrobniCislo.Location = New System.Drawing.Point(19, 400)
        Me.txVyrobniCislo.Name = "txVyrobniCislo"
        Me.txVyrobniCislo.ReadOnly = True
        Me.txVyrobniCislo.Size = New System.Drawing.Size(257, 20)
        Me.txVyrobniCislo.TabIndex = 28
        '
        'txPoznamka
        '
        Me.txPoznamka.AcceptsReturn = True
        Me.txPoznamka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "PoznamkaKomise", True))
        Me.txPoznamka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPoznamka.HideSelection = False
        Me.txPoznamka.Location = New System.Drawing.Point(19, 325)
        Me.txPoznamka.Multiline = True
        Me.txPoznamka.Name = "txPoznamka"
        Me.txPoznamka.ReadOnly = True
        Me.txPoznamka.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txPoznamka.Size = New System.Drawing.Size(257, 55)
        Me.txPoznamka.TabIndex = 27
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(21, 309)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 13)
        Me.Label23.TabIndex = 1425
        Me.Label23.Text = "Poznámky"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(21, 384)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 13)
        Me.Label24.TabIndex = 1424
        Me.Label24.Text = "Výrobní číslo"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabZlato)
        Me.TabControl1.Controls.Add(Me.TabMobil)
        Me.TabControl1.Controls.Add(Me.TabPrislusenstvi)
        Me.TabControl1.Enabled = False
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(19, 82)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(261, 158)
        Me.TabControl1.TabIndex = 1423
        '
        'TabZlato
        '
        Me.TabZlato.Controls.Add(Me.Label30)
        Me.TabZlato.Controls.Add(Me.txKusuKovu)
        Me.TabZlato.Controls.Add(Me.Label44)
        Me.TabZlato.Controls.Add(Me.Label48)
        Me.TabZlato.Controls.Add(Me.Label47)
        Me.TabZlato.Controls.Add(Me.Label45)
        Me.TabZlato.Controls.Add(Me.txKcZaGram)
        Me.TabZlato.Controls.Add(Me.txGramu)
        Me.TabZlato.Controls.Add(Me.DetailZlato)
        Me.TabZlato.Controls.Add(Me.RyzostZlato)
        Me.TabZlato.Controls.Add(Me.VecZlato)
        Me.TabZlato.Location = New System.Drawing.Point(4, 22)
        Me.TabZlato.Name = "TabZlato"
        Me.TabZlato.Padding = New System.Windows.Forms.Padding(3)
        Me.TabZlato.Size = New System.Drawing.Size(253, 132)
        Me.TabZlato.TabIndex = 0
        Me.TabZlato.Text = "Drahé kovy"
        Me.TabZlato.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(209, 83)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(34, 13)
        Me.Label30.TabIndex = 1343
        Me.Label30.Text = "Kusů "
        '
        'txKusuKovu
        '
        Me.txKusuKovu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "PocetKovuKomise", True))
        Me.txKusuKovu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txKusuKovu.Location = New System.Drawing.Point(166, 99)
        Me.txKusuKovu.Name = "txKusuKovu"
        Me.txKusuKovu.Size = New System.Drawing.Size(77, 20)
        Me.txKusuKovu.TabIndex = 20
        Me.txKusuKovu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(8, 5)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(26, 13)
        Me.Label44.TabIndex = 1341
        Me.Label44.Text = "Věc"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(212, 44)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(31, 13)
        Me.Label48.TabIndex = 1340
        Me.Label48.Text = "Kč/g"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(205, 5)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(38, 13)
        Me.Label47.TabIndex = 1339
        Me.Label47.Text = "Gramů"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(84, 5)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(39, 13)
        Me.Label45.TabIndex = 1337
        Me.Label45.Text = "Ryzost"
        '
        'txKcZaGram
        '
        Me.txKcZaGram.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "KcZaGramKomise", True))
        Me.txKcZaGram.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txKcZaGram.Location = New System.Drawing.Point(166, 60)
        Me.txKcZaGram.Name = "txKcZaGram"
        Me.txKcZaGram.Size = New System.Drawing.Size(77, 20)
        Me.txKcZaGram.TabIndex = 19
        Me.txKcZaGram.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txGramu
        '
        Me.txGramu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "GramuKomise", True))
        Me.txGramu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txGramu.Location = New System.Drawing.Point(166, 21)
        Me.txGramu.Name = "txGramu"
        Me.txGramu.Size = New System.Drawing.Size(77, 20)
        Me.txGramu.TabIndex = 18
        Me.txGramu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailZlato
        '
        Me.DetailZlato.FormattingEnabled = True
        Me.DetailZlato.Items.AddRange(New Object() {"Č. punc", "Kamen(y)", "VIP Klient"})
        Me.DetailZlato.Location = New System.Drawing.Point(83, 70)
        Me.DetailZlato.MultiColumn = True
        Me.DetailZlato.Name = "DetailZlato"
        Me.DetailZlato.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DetailZlato.Size = New System.Drawing.Size(77, 49)
        Me.DetailZlato.TabIndex = 17
        '
        'RyzostZlato
        '
        Me.RyzostZlato.Items.AddRange(New Object() {"Au 585 / 1000", "Au 750 / 1000", "Ag 925 / 1000"})
        Me.RyzostZlato.Location = New System.Drawing.Point(83, 21)
        Me.RyzostZlato.Name = "RyzostZlato"
        Me.RyzostZlato.Size = New System.Drawing.Size(77, 43)
        Me.RyzostZlato.TabIndex = 16
        '
        'VecZlato
        '
        Me.VecZlato.Items.AddRange(New Object() {"Jiné", "Náramek", "Náušnice", "Prsten", "Přívěšek", "Řetízek"})
        Me.VecZlato.Location = New System.Drawing.Point(7, 21)
        Me.VecZlato.Name = "VecZlato"
        Me.VecZlato.Size = New System.Drawing.Size(69, 95)
        Me.VecZlato.TabIndex = 15
        '
        'TabMobil
        '
        Me.TabMobil.Controls.Add(Me.Label51)
        Me.TabMobil.Controls.Add(Me.Label52)
        Me.TabMobil.Controls.Add(Me.Label53)
        Me.TabMobil.Controls.Add(Me.DetailMobil)
        Me.TabMobil.Controls.Add(Me.txCisloMobil)
        Me.TabMobil.Controls.Add(Me.txPinMobil)
        Me.TabMobil.Controls.Add(Me.txKreditMobil)
        Me.TabMobil.Location = New System.Drawing.Point(4, 22)
        Me.TabMobil.Name = "TabMobil"
        Me.TabMobil.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMobil.Size = New System.Drawing.Size(253, 132)
        Me.TabMobil.TabIndex = 1
        Me.TabMobil.Text = "Mobil"
        Me.TabMobil.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(7, 88)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(34, 13)
        Me.Label51.TabIndex = 1342
        Me.Label51.Text = "Kredit"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(19, 60)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(22, 13)
        Me.Label52.TabIndex = 1341
        Me.Label52.Text = "Pin"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(12, 32)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(31, 13)
        Me.Label53.TabIndex = 1340
        Me.Label53.Text = "Číslo"
        '
        'DetailMobil
        '
        Me.DetailMobil.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.DetailMobil.FormattingEnabled = True
        Me.DetailMobil.Items.AddRange(New Object() {"Nabíječka", "Záruční list", "Krabice", "Návod", "HF"})
        Me.DetailMobil.Location = New System.Drawing.Point(146, 19)
        Me.DetailMobil.Name = "DetailMobil"
        Me.DetailMobil.Size = New System.Drawing.Size(97, 94)
        Me.DetailMobil.TabIndex = 24
        '
        'txCisloMobil
        '
        Me.txCisloMobil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txCisloMobil.Location = New System.Drawing.Point(47, 27)
        Me.txCisloMobil.Name = "txCisloMobil"
        Me.txCisloMobil.Size = New System.Drawing.Size(93, 22)
        Me.txCisloMobil.TabIndex = 21
        '
        'txPinMobil
        '
        Me.txPinMobil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPinMobil.Location = New System.Drawing.Point(47, 55)
        Me.txPinMobil.Name = "txPinMobil"
        Me.txPinMobil.Size = New System.Drawing.Size(93, 22)
        Me.txPinMobil.TabIndex = 22
        '
        'txKreditMobil
        '
        Me.txKreditMobil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txKreditMobil.Location = New System.Drawing.Point(47, 83)
        Me.txKreditMobil.Name = "txKreditMobil"
        Me.txKreditMobil.Size = New System.Drawing.Size(93, 22)
        Me.txKreditMobil.TabIndex = 23
        '
        'TabPrislusenstvi
        '
        Me.TabPrislusenstvi.Controls.Add(Me.CheckedListBox5)
        Me.TabPrislusenstvi.Location = New System.Drawing.Point(4, 22)
        Me.TabPrislusenstvi.Name = "TabPrislusenstvi"
        Me.TabPrislusenstvi.Size = New System.Drawing.Size(253, 132)
        Me.TabPrislusenstvi.TabIndex = 2
        Me.TabPrislusenstvi.Text = "Příslušenství"
        Me.TabPrislusenstvi.UseVisualStyleBackColor = True
        '
        'CheckedListBox5
        '
        Me.CheckedListBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CheckedListBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckedListBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.CheckedListBox5.FormattingEnabled = True
        Me.CheckedListBox5.Items.AddRange(New Object() {"Krabice", "Kufr", "Brašna", "Taška", "Záruční list", "Dálkový ovladač", "Návod", "Nabíječka", "Sluchátka", "Hry", "Joistick", "Spojovací šňůra"})
        Me.CheckedListBox5.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox5.MultiColumn = True
        Me.CheckedListBox5.Name = "CheckedListBox5"
        Me.CheckedListBox5.Size = New System.Drawing.Size(253, 132)
        Me.CheckedListBox5.TabIndex = 25
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(21, 52)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 13)
        Me.Label21.TabIndex = 1420
        Me.Label21.Text = "Skupina"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(29, 25)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 13)
        Me.Label22.TabIndex = 1419
        Me.Label22.Text = "Název"
        '
        'txPredmet
        '
        Me.txPredmet.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txPredmet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "PredmetKomise", True))
        Me.txPredmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPredmet.Location = New System.Drawing.Point(73, 22)
        Me.txPredmet.Name = "txPredmet"
        Me.txPredmet.ReadOnly = True
        Me.txPredmet.Size = New System.Drawing.Size(161, 20)
        Me.txPredmet.TabIndex = 11
        '
        'txSkupina
        '
        Me.txSkupina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txSkupina.Location = New System.Drawing.Point(73, 49)
        Me.txSkupina.Name = "txSkupina"
        Me.txSkupina.ReadOnly = True
        Me.txSkupina.Size = New System.Drawing.Size(188, 20)
        Me.txSkupina.TabIndex = 13
        '
        'LbPredmet
        '
        Me.LbPredmet.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LbPredmet.DataSource = Me.KomisePredmetBindingSource
        Me.LbPredmet.DisplayMember = "PredmetKomise"
        Me.LbPredmet.Enabled = False
        Me.LbPredmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LbPredmet.FormattingEnabled = True
        Me.LbPredmet.Location = New System.Drawing.Point(73, 22)
        Me.LbPredmet.Name = "LbPredmet"
        Me.LbPredmet.Size = New System.Drawing.Size(180, 21)
        Me.LbPredmet.TabIndex = 12
        Me.LbPredmet.TabStop = False
        Me.LbPredmet.ValueMember = "PredmetKomise"
        '
        'KomisePredmetBindingSource
        '
        Me.KomisePredmetBindingSource.DataMember = "KomisePredmet"
        Me.KomisePredmetBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'LbSkupina
        '
        Me.LbSkupina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LbSkupina.DataSource = Me.SkupinyBindingSource
        Me.LbSkupina.DisplayMember = "Skupiny"
        Me.LbSkupina.Enabled = False
        Me.LbSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LbSkupina.FormattingEnabled = True
        Me.LbSkupina.Location = New System.Drawing.Point(73, 49)
        Me.LbSkupina.Name = "LbSkupina"
        Me.LbSkupina.Size = New System.Drawing.Size(207, 21)
        Me.LbSkupina.TabIndex = 14
        Me.LbSkupina.TabStop = False
        '
        'SkupinyBindingSource
        '
        Me.SkupinyBindingSource.DataMember = "Skupiny"
        Me.SkupinyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'txPrislusenstvi
        '
        Me.txPrislusenstvi.AcceptsReturn = True
        Me.txPrislusenstvi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "PrislusenstviKomise", True))
        Me.txPrislusenstvi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPrislusenstvi.HideSelection = False
        Me.txPrislusenstvi.Location = New System.Drawing.Point(19, 259)
        Me.txPrislusenstvi.Multiline = True
        Me.txPrislusenstvi.Name = "txPrislusenstvi"
        Me.txPrislusenstvi.ReadOnly = True
        Me.txPrislusenstvi.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txPrislusenstvi.Size = New System.Drawing.Size(257, 47)
        Me.txPrislusenstvi.TabIndex = 26
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(21, 243)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 13)
        Me.Label31.TabIndex = 1426
        Me.Label31.Text = "Příslušenství"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txDatumZruseni)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txDatumPrevedeni)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txDatumVyplaceni)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txDatumZastavy)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 39)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(757, 48)
        Me.GroupBox1.TabIndex = 1510
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datum"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(584, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 1321
        Me.Label5.Text = "Zrušení"
        '
        'txDatumZruseni
        '
        Me.txDatumZruseni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txDatumZruseni.BackColor = System.Drawing.SystemColors.Control
        Me.txDatumZruseni.Cursor = System.Windows.Forms.Cursors.No
        Me.txDatumZruseni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "DadumZruseniKomise", True))
        Me.txDatumZruseni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txDatumZruseni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txDatumZruseni.Location = New System.Drawing.Point(634, 15)
        Me.txDatumZruseni.Name = "txDatumZruseni"
        Me.txDatumZruseni.ReadOnly = True
        Me.txDatumZruseni.Size = New System.Drawing.Size(110, 20)
        Me.txDatumZruseni.TabIndex = 1320
        Me.txDatumZruseni.TabStop = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Window
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(400, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 1319
        Me.Label4.Text = "Vyplacení"
        '
        'txDatumPrevedeni
        '
        Me.txDatumPrevedeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txDatumPrevedeni.BackColor = System.Drawing.SystemColors.Control
        Me.txDatumPrevedeni.Cursor = System.Windows.Forms.Cursors.No
        Me.txDatumPrevedeni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "DatumVyplaceniKomise", True))
        Me.txDatumPrevedeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txDatumPrevedeni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txDatumPrevedeni.Location = New System.Drawing.Point(461, 15)
        Me.txDatumPrevedeni.Name = "txDatumPrevedeni"
        Me.txDatumPrevedeni.ReadOnly = True
        Me.txDatumPrevedeni.Size = New System.Drawing.Size(110, 20)
        Me.txDatumPrevedeni.TabIndex = 1318
        Me.txDatumPrevedeni.TabStop = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Window
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(222, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 1317
        Me.Label3.Text = "Prodeje"
        '
        'txDatumVyplaceni
        '
        Me.txDatumVyplaceni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txDatumVyplaceni.BackColor = System.Drawing.SystemColors.Control
        Me.txDatumVyplaceni.Cursor = System.Windows.Forms.Cursors.No
        Me.txDatumVyplaceni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "DatumProdejeKomise", True))
        Me.txDatumVyplaceni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txDatumVyplaceni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txDatumVyplaceni.Location = New System.Drawing.Point(271, 15)
        Me.txDatumVyplaceni.Name = "txDatumVyplaceni"
        Me.txDatumVyplaceni.ReadOnly = True
        Me.txDatumVyplaceni.Size = New System.Drawing.Size(110, 20)
        Me.txDatumVyplaceni.TabIndex = 1316
        Me.txDatumVyplaceni.TabStop = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(35, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 1315
        Me.Label2.Text = "Výkupu"
        '
        'txDatumZastavy
        '
        Me.txDatumZastavy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txDatumZastavy.BackColor = System.Drawing.SystemColors.Control
        Me.txDatumZastavy.Cursor = System.Windows.Forms.Cursors.No
        Me.txDatumZastavy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "DatumKomise", True))
        Me.txDatumZastavy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txDatumZastavy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txDatumZastavy.Location = New System.Drawing.Point(82, 15)
        Me.txDatumZastavy.Name = "txDatumZastavy"
        Me.txDatumZastavy.ReadOnly = True
        Me.txDatumZastavy.Size = New System.Drawing.Size(110, 20)
        Me.txDatumZastavy.TabIndex = 1314
        Me.txDatumZastavy.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TiskSmlouvy, Me.VlozitPoznamku, Me.ZrusitSmlouvu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 30)
        Me.MenuStrip1.TabIndex = 1509
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TiskSmlouvy
        '
        Me.TiskSmlouvy.AutoSize = False
        Me.TiskSmlouvy.Name = "TiskSmlouvy"
        Me.TiskSmlouvy.Size = New System.Drawing.Size(88, 30)
        Me.TiskSmlouvy.Text = "Tisk smlouvy"
        '
        'VlozitPoznamku
        '
        Me.VlozitPoznamku.AutoSize = False
        Me.VlozitPoznamku.Name = "VlozitPoznamku"
        Me.VlozitPoznamku.Size = New System.Drawing.Size(107, 30)
        Me.VlozitPoznamku.Text = "Vložit poznámku"
        '
        'ZrusitSmlouvu
        '
        Me.ZrusitSmlouvu.AutoSize = False
        Me.ZrusitSmlouvu.Name = "ZrusitSmlouvu"
        Me.ZrusitSmlouvu.Size = New System.Drawing.Size(98, 30)
        Me.ZrusitSmlouvu.Text = "Zrušit smlouvu"
        '
        'tlReklamace
        '
        Me.tlReklamace.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlReklamace.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlReklamace.ForeColor = System.Drawing.Color.White
        Me.tlReklamace.Location = New System.Drawing.Point(696, 283)
        Me.tlReklamace.Name = "tlReklamace"
        Me.tlReklamace.Size = New System.Drawing.Size(76, 25)
        Me.tlReklamace.TabIndex = 1523
        Me.tlReklamace.Text = "Reklamovat"
        Me.tlReklamace.UseVisualStyleBackColor = False
        Me.tlReklamace.Visible = False
        '
        'tlUlozit
        '
        Me.tlUlozit.AutoSize = True
        Me.tlUlozit.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlUlozit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlUlozit.ForeColor = System.Drawing.Color.White
        Me.tlUlozit.Location = New System.Drawing.Point(646, 283)
        Me.tlUlozit.Name = "tlUlozit"
        Me.tlUlozit.Size = New System.Drawing.Size(126, 25)
        Me.tlUlozit.TabIndex = 1508
        Me.tlUlozit.Text = "Přidat položku / Uložit"
        Me.tlUlozit.UseVisualStyleBackColor = False
        Me.tlUlozit.Visible = False
        '
        'PokladnaBindingSource
        '
        Me.PokladnaBindingSource.DataMember = "Pokladna"
        Me.PokladnaBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'NastaveniTableAdapter
        '
        Me.NastaveniTableAdapter.ClearBeforeFill = True
        '
        'NastaveniBindingSource
        '
        Me.NastaveniBindingSource.DataMember = "Nastaveni"
        Me.NastaveniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'InfoFyTableAdapter
        '
        Me.InfoFyTableAdapter.ClearBeforeFill = True
        '
        'PrintDialog2
        '
        Me.PrintDialog2.Document = Me.PrintDocument2
        '
        'PageSetupDialog2
        '
        Me.PageSetupDialog2.Document = Me.PrintDocument2
        '
        'PrintPreviewDialog3
        '
        Me.PrintPreviewDialog3.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog3.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog3.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog3.Document = Me.PrintDocument3
        Me.PrintPreviewDialog3.Enabled = True
        Me.PrintPreviewDialog3.Icon = CType(resources.GetObject("PrintPreviewDialog3.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog3.Name = "PrintPreviewDialog2"
        Me.PrintPreviewDialog3.Visible = False
        '
        'PrintDialog3
        '
        Me.PrintDialog3.Document = Me.PrintDocument3
        '
        'PrintPreviewDialog2
        '
        Me.PrintPreviewDialog2.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog2.Document = Me.PrintDocument2
        Me.PrintPreviewDialog2.Enabled = True
        Me.PrintPreviewDialog2.Icon = CType(resources.GetObject("PrintPreviewDialog2.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog2.Name = "PrintPreviewDialog2"
        Me.PrintPreviewDialog2.Visible = False
        '
        'InfoFyBindingSource
        '
        Me.InfoFyBindingSource.DataMember = "InfoFy"
        Me.InfoFyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'PokladnaTableAdapter
        '
        Me.PokladnaTableAdapter.ClearBeforeFill = True
        '
        'SkupinyTableAdapter
        '
        Me.SkupinyTableAdapter.ClearBeforeFill = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Adresar1TableAdapter = Nothing
        Me.TableAdapterManager.AdresarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.DnuZastavy1TableAdapter = Nothing
        Me.TableAdapterManager.DnuZastavyTableAdapter = Nothing
        Me.TableAdapterManager.DnuZastavyVIP1TableAdapter = Nothing
        Me.TableAdapterManager.DnuZastavyVIPTableAdapter = Nothing
        Me.TableAdapterManager.Dochazka2TableAdapter = Nothing
        Me.TableAdapterManager.DochazkaImport2TableAdapter = Nothing
        Me.TableAdapterManager.DochazkaImportTableAdapter = Nothing
        Me.TableAdapterManager.DochazkaTableAdapter = Nothing
        Me.TableAdapterManager.HodnoceniTableAdapter = Nothing
        Me.TableAdapterManager.ID_CislaTableAdapter = Nothing
        Me.TableAdapterManager.InfoFyTableAdapter = Nothing
        Me.TableAdapterManager.Komise2TableAdapter = Nothing
        Me.TableAdapterManager.KomiseImportTableAdapter = Nothing
        Me.TableAdapterManager.Maloobchod1TableAdapter = Nothing
        Me.TableAdapterManager.Maloobchod2TableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodDodavateleTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodFakturaTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodImportTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodKosikTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodNovyTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodPredmetTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodProdejTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodSklademTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodSkupiny1TableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodSkupinyTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodZrusitTableAdapter = Nothing
        Me.TableAdapterManager.NastaveniTableAdapter = Nothing
        Me.TableAdapterManager.OpravneniTableAdapter = Nothing
        Me.TableAdapterManager.Pokladna1TableAdapter = Nothing
        Me.TableAdapterManager.PokladnaImportTableAdapter = Nothing
        Me.TableAdapterManager.PokladnaPoznamkyTableAdapter = Nothing
        Me.TableAdapterManager.PokladnaTableAdapter = Nothing
        Me.TableAdapterManager.PrehratDatabaziTableAdapter = Nothing
        Me.TableAdapterManager.SkupinyTableAdapter = Nothing
        Me.TableAdapterManager.Sluzby1TableAdapter = Nothing
        Me.TableAdapterManager.SluzbyKosikTableAdapter = Nothing
        Me.TableAdapterManager.SluzbySoupis2TableAdapter = Nothing
        Me.TableAdapterManager.SluzbySoupis3TableAdapter = Nothing
        Me.TableAdapterManager.SluzbySoupisTableAdapter = Nothing
        Me.TableAdapterManager.SluzbyTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VaP2TableAdapter = Nothing
        Me.TableAdapterManager.VaP3TableAdapter = Nothing
        Me.TableAdapterManager.VaPImportTableAdapter = Nothing
        Me.TableAdapterManager.Zastavarna2TableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaImportTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPrevodVaPTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPropadTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaSmlTypTableAdapter = Nothing
        '
        'AdresarBindingSource
        '
        Me.AdresarBindingSource.DataMember = "Adresar"
        Me.AdresarBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'AdresarTableAdapter
        '
        Me.AdresarTableAdapter.ClearBeforeFill = True
        '
        'PageSetupDialog3
        '
        Me.PageSetupDialog3.Document = Me.PrintDocument3
        '
        'KomiseDetailBindingSource
        '
        Me.KomiseDetailBindingSource.DataMember = "KomiseDetail"
        Me.KomiseDetailBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'KomiseDetailTableAdapter
        '
        Me.KomiseDetailTableAdapter.ClearBeforeFill = True
        '
        'KomisePredmetTableAdapter
        '
        Me.KomisePredmetTableAdapter.ClearBeforeFill = True
        '
        'KomiseSoucetTableAdapter
        '
        Me.KomiseSoucetTableAdapter.ClearBeforeFill = True
        '
        'Komise2TableAdapter
        '
        Me.Komise2TableAdapter.ClearBeforeFill = True
        '
        'tlVyplatit
        '
        Me.tlVyplatit.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlVyplatit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlVyplatit.ForeColor = System.Drawing.Color.White
        Me.tlVyplatit.Location = New System.Drawing.Point(712, 283)
        Me.tlVyplatit.Name = "tlVyplatit"
        Me.tlVyplatit.Size = New System.Drawing.Size(60, 25)
        Me.tlVyplatit.TabIndex = 1525
        Me.tlVyplatit.Text = "Vyplatit"
        Me.tlVyplatit.UseVisualStyleBackColor = False
        Me.tlVyplatit.Visible = False
        '
        'tlVratit
        '
        Me.tlVratit.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlVratit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlVratit.ForeColor = System.Drawing.Color.White
        Me.tlVratit.Location = New System.Drawing.Point(691, 283)
        Me.tlVratit.Name = "tlVratit"
        Me.tlVratit.Size = New System.Drawing.Size(80, 25)
        Me.tlVratit.TabIndex = 1526
        Me.tlVratit.Text = "Vrátit zboží"
        Me.tlVratit.UseVisualStyleBackColor = False
        Me.tlVratit.Visible = False
        '
        'tPoznamka2
        '
        Me.tPoznamka2.AcceptsReturn = True
        Me.tPoznamka2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Komise2BindingSource, "Poznamka2Komise", True))
        Me.tPoznamka2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tPoznamka2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPoznamka2.ForeColor = System.Drawing.Color.Red
        Me.tPoznamka2.HideSelection = False
        Me.tPoznamka2.Location = New System.Drawing.Point(0, 535)
        Me.tPoznamka2.Name = "tPoznamka2"
        Me.tPoznamka2.ReadOnly = True
        Me.tPoznamka2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tPoznamka2.Size = New System.Drawing.Size(784, 26)
        Me.tPoznamka2.TabIndex = 1527
        Me.tPoznamka2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tUlozit
        '
        Me.tUlozit.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tUlozit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tUlozit.ForeColor = System.Drawing.Color.White
        Me.tUlozit.Location = New System.Drawing.Point(722, 283)
        Me.tUlozit.Name = "tUlozit"
        Me.tUlozit.Size = New System.Drawing.Size(50, 25)
        Me.tUlozit.TabIndex = 1528
        Me.tUlozit.Text = "Uložit"
        Me.tUlozit.UseVisualStyleBackColor = False
        Me.tUlozit.Visible = False
        '
        'IDAdresar1TableAdapter
        '
        Me.IDAdresar1TableAdapter.ClearBeforeFill = True
        '
        'IDAdresar1BindingSource
        '
        Me.IDAdresar1BindingSource.DataMember = "IDAdresar1"
        Me.IDAdresar1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'IDPokladny1TableAdapter
        '
        Me.IDPokladny1TableAdapter.ClearBeforeFill = True
        '
        'IDPokladny1BindingSource
        '
        Me.IDPokladny1BindingSource.DataMember = "IDPokladny1"
        Me.IDPokladny1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'IDKomise1BindingSource
        '
        Me.IDKomise1BindingSource.DataMember = "IDKomise1"
        Me.IDKomise1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'IDKomise1TableAdapter
        '
        Me.IDKomise1TableAdapter.ClearBeforeFill = True
        '
        'GBZakaznik
        '
        Me.GBZakaznik.BackColor = System.Drawing.SystemColors.Window
        Me.GBZakaznik.Controls.Add(Me.Label35)
        Me.GBZakaznik.Controls.Add(Me.A72)
        Me.GBZakaznik.Controls.Add(Me.Label34)
        Me.GBZakaznik.Controls.Add(Me.A71)
        Me.GBZakaznik.Controls.Add(Me.Label12)
        Me.GBZakaznik.Controls.Add(Me.Label20)
        Me.GBZakaznik.Controls.Add(Me.Label11)
        Me.GBZakaznik.Controls.Add(Me.Label10)
        Me.GBZakaznik.Controls.Add(Me.Label8)
        Me.GBZakaznik.Controls.Add(Me.Label6)
        Me.GBZakaznik.Controls.Add(Me.Label7)
        Me.GBZakaznik.Controls.Add(Me.Label9)
        Me.GBZakaznik.Controls.Add(Me.Label16)
        Me.GBZakaznik.Controls.Add(Me.A11)
        Me.GBZakaznik.Controls.Add(Me.Label17)
        Me.GBZakaznik.Controls.Add(Me.A9)
        Me.GBZakaznik.Controls.Add(Me.A12)
        Me.GBZakaznik.Controls.Add(Me.A10)
        Me.GBZakaznik.Controls.Add(Me.A8)
        Me.GBZakaznik.Controls.Add(Me.A3)
        Me.GBZakaznik.Controls.Add(Me.A7)
        Me.GBZakaznik.Controls.Add(Me.A6)
        Me.GBZakaznik.Controls.Add(Me.A5)
        Me.GBZakaznik.Controls.Add(Me.A4)
        Me.GBZakaznik.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GBZakaznik.ForeColor = System.Drawing.Color.Green
        Me.GBZakaznik.Location = New System.Drawing.Point(14, 93)
        Me.GBZakaznik.Name = "GBZakaznik"
        Me.GBZakaznik.Size = New System.Drawing.Size(213, 437)
        Me.GBZakaznik.TabIndex = 1529
        Me.GBZakaznik.TabStop = False
        Me.GBZakaznik.Text = "Zákazník"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(24, 163)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(55, 13)
        Me.Label35.TabIndex = 1478
        Me.Label35.Text = "Místo nar."
        '
        'A72
        '
        Me.A72.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "MistoNarozeniAdresar", True))
        Me.A72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A72.Location = New System.Drawing.Point(82, 160)
        Me.A72.Name = "A72"
        Me.A72.ReadOnly = True
        Me.A72.Size = New System.Drawing.Size(110, 20)
        Me.A72.TabIndex = 1476
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(15, 140)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(63, 13)
        Me.Label34.TabIndex = 1477
        Me.Label34.Text = "Platnost OP"
        '
        'A71
        '
        Me.A71.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "OPPlatnostDoAdresar", True))
        Me.A71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A71.Location = New System.Drawing.Point(82, 137)
        Me.A71.Name = "A71"
        Me.A71.ReadOnly = True
        Me.A71.Size = New System.Drawing.Size(110, 20)
        Me.A71.TabIndex = 1475
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(48, 232)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 1452
        Me.Label12.Text = "PSČ"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(54, 254)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 13)
        Me.Label20.TabIndex = 1445
        Me.Label20.Text = "VIP"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(22, 277)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 1424
        Me.Label11.Text = "Poznámky"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(29, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 13)
        Me.Label10.TabIndex = 1423
        Me.Label10.Text = "Číslo OP"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(40, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 1422
        Me.Label8.Text = "Jméno"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(42, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 1421
        Me.Label6.Text = "Město"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(47, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 1420
        Me.Label7.Text = "Ulice"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(27, 117)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 13)
        Me.Label9.TabIndex = 1419
        Me.Label9.Text = "OP Vydal"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(30, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 1418
        Me.Label16.Text = "Příjmení"
        '
        'A11
        '
        Me.A11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "VIPAdresar", True))
        Me.A11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A11.Location = New System.Drawing.Point(82, 252)
        Me.A11.Name = "A11"
        Me.A11.ReadOnly = True
        Me.A11.Size = New System.Drawing.Size(110, 20)
        Me.A11.TabIndex = 9
        Me.A11.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(13, 25)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 13)
        Me.Label17.TabIndex = 1417
        Me.Label17.Text = "Rodné číslo"
        '
        'A9
        '
        Me.A9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "MestoAdresar", True))
        Me.A9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A9.Location = New System.Drawing.Point(82, 206)
        Me.A9.Name = "A9"
        Me.A9.ReadOnly = True
        Me.A9.Size = New System.Drawing.Size(110, 20)
        Me.A9.TabIndex = 7
        '
        'A12
        '
        Me.A12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "PoznamkaAdresar", True))
        Me.A12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A12.Location = New System.Drawing.Point(82, 275)
        Me.A12.Name = "A12"
        Me.A12.ReadOnly = True
        Me.A12.Size = New System.Drawing.Size(110, 20)
        Me.A12.TabIndex = 10
        '
        'A10
        '
        Me.A10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "PSCAdresar", True))
        Me.A10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A10.Location = New System.Drawing.Point(82, 229)
        Me.A10.Name = "A10"
        Me.A10.ReadOnly = True
        Me.A10.Size = New System.Drawing.Size(110, 20)
        Me.A10.TabIndex = 8
        '
        'A8
        '
        Me.A8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "UliceAdresar", True))
        Me.A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A8.Location = New System.Drawing.Point(82, 183)
        Me.A8.Name = "A8"
        Me.A8.ReadOnly = True
        Me.A8.Size = New System.Drawing.Size(110, 20)
        Me.A8.TabIndex = 6
        '
        'A3
        '
        Me.A3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.A3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "RCAdresar", True))
        Me.A3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A3.Location = New System.Drawing.Point(82, 22)
        Me.A3.Name = "A3"
        Me.A3.ReadOnly = True
        Me.A3.Size = New System.Drawing.Size(110, 20)
        Me.A3.TabIndex = 1
        '
        'A7
        '
        Me.A7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "OPVydalAdresar", True))
        Me.A7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A7.Location = New System.Drawing.Point(82, 114)
        Me.A7.Name = "A7"
        Me.A7.ReadOnly = True
        Me.A7.Size = New System.Drawing.Size(110, 20)
        Me.A7.TabIndex = 5
        '
        'A6
        '
        Me.A6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "OPAdresar", True))
        Me.A6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A6.Location = New System.Drawing.Point(82, 91)
        Me.A6.Name = "A6"
        Me.A6.ReadOnly = True
        Me.A6.Size = New System.Drawing.Size(110, 20)
        Me.A6.TabIndex = 4
        '
        'A5
        '
        Me.A5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "JmenoAdresar", True))
        Me.A5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A5.Location = New System.Drawing.Point(82, 68)
        Me.A5.Name = "A5"
        Me.A5.ReadOnly = True
        Me.A5.Size = New System.Drawing.Size(110, 20)
        Me.A5.TabIndex = 3
        '
        'A4
        '
        Me.A4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "PrijmeniAdresar", True))
        Me.A4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A4.Location = New System.Drawing.Point(82, 45)
        Me.A4.Name = "A4"
        Me.A4.ReadOnly = True
        Me.A4.Size = New System.Drawing.Size(110, 20)
        Me.A4.TabIndex = 2
        '
        'Komise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.GBZakaznik)
        Me.Controls.Add(Me.tPoznamka2)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.txSmlouvaZastavarny)
        Me.Controls.Add(Me.txStavZastavarna)
        Me.Controls.Add(Me.tlVymazatPolozku)
        Me.Controls.Add(Me.Komise2DataGridView)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.tlProdat)
        Me.Controls.Add(Me.tlReklamace)
        Me.Controls.Add(Me.tlVratit)
        Me.Controls.Add(Me.tlUlozit)
        Me.Controls.Add(Me.tUlozit)
        Me.Controls.Add(Me.tlVyplatit)
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "Komise"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Komise"
        CType(Me.Komise2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Komise2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.KomiseSoucetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabZlato.ResumeLayout(False)
        Me.TabZlato.PerformLayout()
        Me.TabMobil.ResumeLayout(False)
        Me.TabMobil.PerformLayout()
        Me.TabPrislusenstvi.ResumeLayout(False)
        CType(Me.KomisePredmetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SkupinyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdresarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomiseDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDAdresar1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDPokladny1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDKomise1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBZakaznik.ResumeLayout(False)
        Me.GBZakaznik.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
