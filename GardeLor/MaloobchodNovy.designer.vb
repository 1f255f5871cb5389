Partial Class MaloobchodNovy
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MaloobchodNovy))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Precenit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.tDokladMal = New System.Windows.Forms.TextBox()
        Me.MaloobchodNovyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.txStavZastavarna = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txDatumZruseni = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txDatumVyplaceni = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txDatumZastavy = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.tPoznamka = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.tN6 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tN5 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tN4 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tN3 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tN2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tN1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tKs = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tPredmet = New System.Windows.Forms.TextBox()
        Me.tSkupina = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.MaloobchodNovySumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CelkemVraceno = New System.Windows.Forms.TextBox()
        Me.CelkemPujceno = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.tlVymazatPolozku = New System.Windows.Forms.Button()
        Me.CPredmet = New System.Windows.Forms.ComboBox()
        Me.MaloobchodPredmet2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MalDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumNakupuMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PredmetMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KusuMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalSDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tlNaskladnit = New System.Windows.Forms.Button()
        Me.CSkupina = New System.Windows.Forms.ComboBox()
        Me.MaloobchodSkupinyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tDodavatel = New System.Windows.Forms.TextBox()
        Me.CDodavatel = New System.Windows.Forms.ComboBox()
        Me.MaloobchodDodavateleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tUctoval = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tFaktura = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ChRabat = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tP6 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tP5 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tP4 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tP3 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tP2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tP1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.MaloobchodNovySumTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodNovySumTableAdapter()
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager()
        Me.MaloobchodNovyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodNovyTableAdapter()
        Me.MaloobchodDodavateleTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodDodavateleTableAdapter()
        Me.MaloobchodSkupinyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkupinyTableAdapter()
        Me.IDMal1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDMal1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDMal1TableAdapter()
        Me.MaloobchodPredmet2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodPredmet2TableAdapter()
        Me.NastaveniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NastaveniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter()
        Me.InfoFyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InfoFyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter()
        Me.PokladnaTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaTableAdapter()
        Me.PokladnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDPokladny1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDPokladny1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDPokladny1TableAdapter()
        Me.PageSetupDialog2 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.tlUlozMal = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.MaloobchodNovyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.MaloobchodNovySumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodPredmet2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodSkupinyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodDodavateleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.IDMal1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDPokladny1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Precenit})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 30)
        Me.MenuStrip1.TabIndex = 1493
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Precenit
        '
        Me.Precenit.AutoSize = False
        Me.Precenit.Enabled = False
        Me.Precenit.Name = "Precenit"
        Me.Precenit.Size = New System.Drawing.Size(88, 30)
        Me.Precenit.Text = "Přecenit zboží"
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(589, 10)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 13)
        Me.Label33.TabIndex = 1509
        Me.Label33.Text = "Stav:"
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(377, 10)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(82, 13)
        Me.Label32.TabIndex = 1508
        Me.Label32.Text = "Prodejní doklad"
        '
        'tDokladMal
        '
        Me.tDokladMal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tDokladMal.BackColor = System.Drawing.SystemColors.Control
        Me.tDokladMal.Cursor = System.Windows.Forms.Cursors.No
        Me.tDokladMal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "DokladMal", True))
        Me.tDokladMal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.tDokladMal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tDokladMal.Location = New System.Drawing.Point(465, 6)
        Me.tDokladMal.Name = "tDokladMal"
        Me.tDokladMal.ReadOnly = True
        Me.tDokladMal.Size = New System.Drawing.Size(110, 20)
        Me.tDokladMal.TabIndex = 1506
        Me.tDokladMal.TabStop = False
        '
        'MaloobchodNovyBindingSource
        '
        Me.MaloobchodNovyBindingSource.DataMember = "MaloobchodNovy"
        Me.MaloobchodNovyBindingSource.DataSource = Me._MyDatabase_1DataSet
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
        Me.txStavZastavarna.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "StavMal", True))
        Me.txStavZastavarna.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txStavZastavarna.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txStavZastavarna.Location = New System.Drawing.Point(627, 6)
        Me.txStavZastavarna.Name = "txStavZastavarna"
        Me.txStavZastavarna.ReadOnly = True
        Me.txStavZastavarna.Size = New System.Drawing.Size(144, 20)
        Me.txStavZastavarna.TabIndex = 1507
        Me.txStavZastavarna.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txDatumZruseni)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txDatumVyplaceni)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txDatumZastavy)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 41)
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
        Me.Label5.Location = New System.Drawing.Point(506, 19)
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
        Me.txDatumZruseni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "DatumZruseniMal", True))
        Me.txDatumZruseni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txDatumZruseni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txDatumZruseni.Location = New System.Drawing.Point(556, 16)
        Me.txDatumZruseni.Name = "txDatumZruseni"
        Me.txDatumZruseni.ReadOnly = True
        Me.txDatumZruseni.Size = New System.Drawing.Size(160, 20)
        Me.txDatumZruseni.TabIndex = 1320
        Me.txDatumZruseni.TabStop = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Window
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(268, 19)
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
        Me.txDatumVyplaceni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "DatumProdejeMal", True))
        Me.txDatumVyplaceni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txDatumVyplaceni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txDatumVyplaceni.Location = New System.Drawing.Point(313, 16)
        Me.txDatumVyplaceni.Name = "txDatumVyplaceni"
        Me.txDatumVyplaceni.ReadOnly = True
        Me.txDatumVyplaceni.Size = New System.Drawing.Size(160, 20)
        Me.txDatumVyplaceni.TabIndex = 1316
        Me.txDatumVyplaceni.TabStop = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(37, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 1315
        Me.Label2.Text = "Nákup"
        '
        'txDatumZastavy
        '
        Me.txDatumZastavy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txDatumZastavy.BackColor = System.Drawing.SystemColors.Control
        Me.txDatumZastavy.Cursor = System.Windows.Forms.Cursors.No
        Me.txDatumZastavy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "DatumNakupuMal", True))
        Me.txDatumZastavy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txDatumZastavy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txDatumZastavy.Location = New System.Drawing.Point(82, 15)
        Me.txDatumZastavy.Name = "txDatumZastavy"
        Me.txDatumZastavy.ReadOnly = True
        Me.txDatumZastavy.Size = New System.Drawing.Size(126, 20)
        Me.txDatumZastavy.TabIndex = 1314
        Me.txDatumZastavy.TabStop = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Location = New System.Drawing.Point(82, 15)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 1322
        '
        'tPoznamka
        '
        Me.tPoznamka.AcceptsReturn = True
        Me.tPoznamka.BackColor = System.Drawing.SystemColors.Window
        Me.tPoznamka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "PoznamkaMal", True))
        Me.tPoznamka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPoznamka.HideSelection = False
        Me.tPoznamka.Location = New System.Drawing.Point(556, 16)
        Me.tPoznamka.Name = "tPoznamka"
        Me.tPoznamka.ReadOnly = True
        Me.tPoznamka.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tPoznamka.Size = New System.Drawing.Size(160, 20)
        Me.tPoznamka.TabIndex = 5
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(494, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 13)
        Me.Label23.TabIndex = 1518
        Me.Label23.Text = "Poznámky"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(30, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 13)
        Me.Label21.TabIndex = 1517
        Me.Label21.Text = "Skupina"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox3.Controls.Add(Me.tN6)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.tN5)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.tN4)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.tN3)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.tN2)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.tN1)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.tKs)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Green
        Me.GroupBox3.Location = New System.Drawing.Point(13, 204)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(757, 70)
        Me.GroupBox3.TabIndex = 1519
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Nákup"
        '
        'tN6
        '
        Me.tN6.BackColor = System.Drawing.SystemColors.Control
        Me.tN6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "NakupMalSDPHc", True))
        Me.tN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tN6.Location = New System.Drawing.Point(635, 39)
        Me.tN6.Name = "tN6"
        Me.tN6.ReadOnly = True
        Me.tN6.Size = New System.Drawing.Size(95, 20)
        Me.tN6.TabIndex = 1529
        Me.tN6.TabStop = False
        Me.tN6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(633, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 13)
        Me.Label12.TabIndex = 1530
        Me.Label12.Text = "Celkem s DPH"
        '
        'tN5
        '
        Me.tN5.BackColor = System.Drawing.SystemColors.Control
        Me.tN5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "NakupMalDPHc", True))
        Me.tN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tN5.Location = New System.Drawing.Point(534, 39)
        Me.tN5.Name = "tN5"
        Me.tN5.ReadOnly = True
        Me.tN5.Size = New System.Drawing.Size(95, 20)
        Me.tN5.TabIndex = 1527
        Me.tN5.TabStop = False
        Me.tN5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(532, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 13)
        Me.Label11.TabIndex = 1528
        Me.Label11.Text = "Celkem DPH"
        '
        'tN4
        '
        Me.tN4.BackColor = System.Drawing.SystemColors.Control
        Me.tN4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "NakupMalBezDPHc", True))
        Me.tN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tN4.Location = New System.Drawing.Point(433, 39)
        Me.tN4.Name = "tN4"
        Me.tN4.ReadOnly = True
        Me.tN4.Size = New System.Drawing.Size(95, 20)
        Me.tN4.TabIndex = 1525
        Me.tN4.TabStop = False
        Me.tN4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(431, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 13)
        Me.Label10.TabIndex = 1526
        Me.Label10.Text = "Celkem bez DPH"
        '
        'tN3
        '
        Me.tN3.BackColor = System.Drawing.SystemColors.Control
        Me.tN3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "NakupMalSDPH", True))
        Me.tN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tN3.Location = New System.Drawing.Point(332, 39)
        Me.tN3.Name = "tN3"
        Me.tN3.ReadOnly = True
        Me.tN3.Size = New System.Drawing.Size(95, 20)
        Me.tN3.TabIndex = 1523
        Me.tN3.TabStop = False
        Me.tN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(330, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 13)
        Me.Label9.TabIndex = 1524
        Me.Label9.Text = "Za ks s DPH"
        '
        'tN2
        '
        Me.tN2.BackColor = System.Drawing.SystemColors.Control
        Me.tN2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "NakupMalDPH", True))
        Me.tN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tN2.Location = New System.Drawing.Point(231, 39)
        Me.tN2.Name = "tN2"
        Me.tN2.ReadOnly = True
        Me.tN2.Size = New System.Drawing.Size(95, 20)
        Me.tN2.TabIndex = 1521
        Me.tN2.TabStop = False
        Me.tN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(229, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 1522
        Me.Label8.Text = "Za ks DPH"
        '
        'tN1
        '
        Me.tN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tN1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "NakupMalBezDPH", True))
        Me.tN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tN1.Location = New System.Drawing.Point(130, 39)
        Me.tN1.Name = "tN1"
        Me.tN1.ReadOnly = True
        Me.tN1.Size = New System.Drawing.Size(95, 20)
        Me.tN1.TabIndex = 7
        Me.tN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(128, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 1520
        Me.Label6.Text = "Za ks bez DPH"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(26, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(31, 13)
        Me.Label26.TabIndex = 1462
        Me.Label26.Text = "Kusů"
        '
        'tKs
        '
        Me.tKs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tKs.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "KusuMal", True))
        Me.tKs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tKs.Location = New System.Drawing.Point(29, 39)
        Me.tKs.Name = "tKs"
        Me.tKs.ReadOnly = True
        Me.tKs.Size = New System.Drawing.Size(95, 20)
        Me.tKs.TabIndex = 6
        Me.tKs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(268, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 13)
        Me.Label22.TabIndex = 1516
        Me.Label22.Text = "Zboží"
        '
        'tPredmet
        '
        Me.tPredmet.BackColor = System.Drawing.SystemColors.Window
        Me.tPredmet.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.tPredmet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "PredmetMal", True))
        Me.tPredmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPredmet.Location = New System.Drawing.Point(313, 16)
        Me.tPredmet.Name = "tPredmet"
        Me.tPredmet.ReadOnly = True
        Me.tPredmet.Size = New System.Drawing.Size(141, 20)
        Me.tPredmet.TabIndex = 4
        '
        'tSkupina
        '
        Me.tSkupina.BackColor = System.Drawing.SystemColors.Window
        Me.tSkupina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.tSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tSkupina.Location = New System.Drawing.Point(82, 16)
        Me.tSkupina.Name = "tSkupina"
        Me.tSkupina.ReadOnly = True
        Me.tSkupina.Size = New System.Drawing.Size(141, 20)
        Me.tSkupina.TabIndex = 3
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.CelkemVraceno)
        Me.GroupBox4.Controls.Add(Me.CelkemPujceno)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(25, 21)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(221, 111)
        Me.GroupBox4.TabIndex = 1520
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Celkem "
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovySumBindingSource, "KusuMal7", True))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(86, 74)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(124, 20)
        Me.TextBox1.TabIndex = 1469
        Me.TextBox1.TabStop = False
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaloobchodNovySumBindingSource
        '
        Me.MaloobchodNovySumBindingSource.DataMember = "MaloobchodNovySum"
        Me.MaloobchodNovySumBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(61, 77)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 13)
        Me.Label20.TabIndex = 1470
        Me.Label20.Text = "Ks"
        '
        'CelkemVraceno
        '
        Me.CelkemVraceno.BackColor = System.Drawing.SystemColors.Control
        Me.CelkemVraceno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovySumBindingSource, "ProdejMalSDPHc13", True))
        Me.CelkemVraceno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CelkemVraceno.Location = New System.Drawing.Point(86, 48)
        Me.CelkemVraceno.Multiline = True
        Me.CelkemVraceno.Name = "CelkemVraceno"
        Me.CelkemVraceno.ReadOnly = True
        Me.CelkemVraceno.Size = New System.Drawing.Size(124, 20)
        Me.CelkemVraceno.TabIndex = 1465
        Me.CelkemVraceno.TabStop = False
        Me.CelkemVraceno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CelkemPujceno
        '
        Me.CelkemPujceno.BackColor = System.Drawing.SystemColors.Control
        Me.CelkemPujceno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovySumBindingSource, "NakupMalSDPHc6", True))
        Me.CelkemPujceno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CelkemPujceno.Location = New System.Drawing.Point(86, 22)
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
        Me.Label39.Location = New System.Drawing.Point(7, 25)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(73, 13)
        Me.Label39.TabIndex = 1468
        Me.Label39.Text = "Nákup s DPH"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(9, 51)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(71, 13)
        Me.Label36.TabIndex = 1467
        Me.Label36.Text = "Prodej s DPH"
        '
        'tlVymazatPolozku
        '
        Me.tlVymazatPolozku.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlVymazatPolozku.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlVymazatPolozku.ForeColor = System.Drawing.Color.White
        Me.tlVymazatPolozku.Location = New System.Drawing.Point(41, 356)
        Me.tlVymazatPolozku.Name = "tlVymazatPolozku"
        Me.tlVymazatPolozku.Size = New System.Drawing.Size(60, 25)
        Me.tlVymazatPolozku.TabIndex = 9
        Me.tlVymazatPolozku.Text = "Zrušit"
        Me.tlVymazatPolozku.UseVisualStyleBackColor = False
        Me.tlVymazatPolozku.Visible = False
        '
        'CPredmet
        '
        Me.CPredmet.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CPredmet.DataSource = Me.MaloobchodPredmet2BindingSource
        Me.CPredmet.DisplayMember = "PredmetMal"
        Me.CPredmet.Enabled = False
        Me.CPredmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CPredmet.FormattingEnabled = True
        Me.CPredmet.Location = New System.Drawing.Point(313, 16)
        Me.CPredmet.Name = "CPredmet"
        Me.CPredmet.Size = New System.Drawing.Size(160, 21)
        Me.CPredmet.TabIndex = 1512
        Me.CPredmet.TabStop = False
        Me.CPredmet.ValueMember = "PredmetMal"
        '
        'MaloobchodPredmet2BindingSource
        '
        Me.MaloobchodPredmet2BindingSource.DataMember = "MaloobchodPredmet2"
        Me.MaloobchodPredmet2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MalDataGridView
        '
        Me.MalDataGridView.AllowUserToAddRows = False
        Me.MalDataGridView.AllowUserToDeleteRows = False
        Me.MalDataGridView.AutoGenerateColumns = False
        Me.MalDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.MalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDMalDataGridViewTextBoxColumn, Me.DatumNakupuMalDataGridViewTextBoxColumn, Me.PredmetMalDataGridViewTextBoxColumn, Me.KusuMalDataGridViewTextBoxColumn, Me.NakupMalSDPHcDataGridViewTextBoxColumn, Me.ProdejMalSDPHcDataGridViewTextBoxColumn})
        Me.MalDataGridView.DataSource = Me.MaloobchodNovyBindingSource
        Me.MalDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MalDataGridView.Enabled = False
        Me.MalDataGridView.Location = New System.Drawing.Point(277, 3)
        Me.MalDataGridView.Name = "MalDataGridView"
        Me.MalDataGridView.ReadOnly = True
        Me.MalDataGridView.RowHeadersWidth = 20
        Me.MalDataGridView.Size = New System.Drawing.Size(504, 156)
        Me.MalDataGridView.TabIndex = 1521
        '
        'IDMalDataGridViewTextBoxColumn
        '
        Me.IDMalDataGridViewTextBoxColumn.DataPropertyName = "ID-Mal"
        Me.IDMalDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDMalDataGridViewTextBoxColumn.Name = "IDMalDataGridViewTextBoxColumn"
        Me.IDMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDMalDataGridViewTextBoxColumn.Width = 30
        '
        'DatumNakupuMalDataGridViewTextBoxColumn
        '
        Me.DatumNakupuMalDataGridViewTextBoxColumn.DataPropertyName = "DatumNakupuMal"
        Me.DatumNakupuMalDataGridViewTextBoxColumn.HeaderText = "Datum nákupu"
        Me.DatumNakupuMalDataGridViewTextBoxColumn.Name = "DatumNakupuMalDataGridViewTextBoxColumn"
        Me.DatumNakupuMalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PredmetMalDataGridViewTextBoxColumn
        '
        Me.PredmetMalDataGridViewTextBoxColumn.DataPropertyName = "PredmetMal"
        Me.PredmetMalDataGridViewTextBoxColumn.HeaderText = "Zboží"
        Me.PredmetMalDataGridViewTextBoxColumn.Name = "PredmetMalDataGridViewTextBoxColumn"
        Me.PredmetMalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KusuMalDataGridViewTextBoxColumn
        '
        Me.KusuMalDataGridViewTextBoxColumn.DataPropertyName = "KusuMal"
        Me.KusuMalDataGridViewTextBoxColumn.HeaderText = "Ks"
        Me.KusuMalDataGridViewTextBoxColumn.Name = "KusuMalDataGridViewTextBoxColumn"
        Me.KusuMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.KusuMalDataGridViewTextBoxColumn.Width = 30
        '
        'NakupMalSDPHcDataGridViewTextBoxColumn
        '
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.DataPropertyName = "NakupMalSDPHc"
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.HeaderText = "Nákup s DPH"
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.Name = "NakupMalSDPHcDataGridViewTextBoxColumn"
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProdejMalSDPHcDataGridViewTextBoxColumn
        '
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalSDPHc"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.HeaderText = "Prodej s DPH"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.Name = "ProdejMalSDPHcDataGridViewTextBoxColumn"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.ReadOnly = True
        '
        'tlNaskladnit
        '
        Me.tlNaskladnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlNaskladnit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlNaskladnit.ForeColor = System.Drawing.Color.White
        Me.tlNaskladnit.Location = New System.Drawing.Point(671, 356)
        Me.tlNaskladnit.Name = "tlNaskladnit"
        Me.tlNaskladnit.Size = New System.Drawing.Size(72, 25)
        Me.tlNaskladnit.TabIndex = 8
        Me.tlNaskladnit.Text = "Naskladnit"
        Me.tlNaskladnit.UseVisualStyleBackColor = False
        Me.tlNaskladnit.Visible = False
        '
        'CSkupina
        '
        Me.CSkupina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CSkupina.DataSource = Me.MaloobchodSkupinyBindingSource
        Me.CSkupina.DisplayMember = "Nazev"
        Me.CSkupina.Enabled = False
        Me.CSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CSkupina.FormattingEnabled = True
        Me.CSkupina.Location = New System.Drawing.Point(82, 16)
        Me.CSkupina.Name = "CSkupina"
        Me.CSkupina.Size = New System.Drawing.Size(160, 21)
        Me.CSkupina.TabIndex = 1514
        Me.CSkupina.TabStop = False
        Me.CSkupina.ValueMember = "Nazev"
        '
        'MaloobchodSkupinyBindingSource
        '
        Me.MaloobchodSkupinyBindingSource.DataMember = "MaloobchodSkupiny"
        Me.MaloobchodSkupinyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(20, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 1526
        Me.Label1.Text = "Dodavatel"
        '
        'tDodavatel
        '
        Me.tDodavatel.BackColor = System.Drawing.SystemColors.Window
        Me.tDodavatel.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.tDodavatel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tDodavatel.Location = New System.Drawing.Point(82, 16)
        Me.tDodavatel.Name = "tDodavatel"
        Me.tDodavatel.ReadOnly = True
        Me.tDodavatel.Size = New System.Drawing.Size(141, 20)
        Me.tDodavatel.TabIndex = 1
        '
        'CDodavatel
        '
        Me.CDodavatel.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CDodavatel.DataSource = Me.MaloobchodDodavateleBindingSource
        Me.CDodavatel.DisplayMember = "NazevDod"
        Me.CDodavatel.Enabled = False
        Me.CDodavatel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CDodavatel.FormattingEnabled = True
        Me.CDodavatel.Location = New System.Drawing.Point(82, 16)
        Me.CDodavatel.Name = "CDodavatel"
        Me.CDodavatel.Size = New System.Drawing.Size(160, 21)
        Me.CDodavatel.TabIndex = 1525
        Me.CDodavatel.TabStop = False
        Me.CDodavatel.ValueMember = "NazevDod"
        '
        'MaloobchodDodavateleBindingSource
        '
        Me.MaloobchodDodavateleBindingSource.DataMember = "MaloobchodDodavatele"
        Me.MaloobchodDodavateleBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.tUctoval)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.tDodavatel)
        Me.GroupBox2.Controls.Add(Me.tFaktura)
        Me.GroupBox2.Controls.Add(Me.CDodavatel)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 95)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(757, 48)
        Me.GroupBox2.TabIndex = 1527
        Me.GroupBox2.TabStop = False
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Window
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(506, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 1528
        Me.Label7.Text = "Účtoval"
        '
        'tUctoval
        '
        Me.tUctoval.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tUctoval.BackColor = System.Drawing.SystemColors.Control
        Me.tUctoval.Cursor = System.Windows.Forms.Cursors.No
        Me.tUctoval.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "UctovalMal", True))
        Me.tUctoval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.tUctoval.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tUctoval.Location = New System.Drawing.Point(556, 16)
        Me.tUctoval.Name = "tUctoval"
        Me.tUctoval.ReadOnly = True
        Me.tUctoval.Size = New System.Drawing.Size(160, 20)
        Me.tUctoval.TabIndex = 1527
        Me.tUctoval.TabStop = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Window
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(268, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 1321
        Me.Label4.Text = "Přijatá faktura č."
        '
        'tFaktura
        '
        Me.tFaktura.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tFaktura.BackColor = System.Drawing.SystemColors.Window
        Me.tFaktura.Cursor = System.Windows.Forms.Cursors.Default
        Me.tFaktura.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "FaCisloMal", True))
        Me.tFaktura.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.tFaktura.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tFaktura.Location = New System.Drawing.Point(363, 16)
        Me.tFaktura.Name = "tFaktura"
        Me.tFaktura.ReadOnly = True
        Me.tFaktura.Size = New System.Drawing.Size(110, 20)
        Me.tFaktura.TabIndex = 2
        Me.tFaktura.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox5.Controls.Add(Me.tSkupina)
        Me.GroupBox5.Controls.Add(Me.CSkupina)
        Me.GroupBox5.Controls.Add(Me.tPoznamka)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.tPredmet)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.CPredmet)
        Me.GroupBox5.Location = New System.Drawing.Point(13, 149)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(757, 49)
        Me.GroupBox5.TabIndex = 1528
        Me.GroupBox5.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox6.Controls.Add(Me.ChRabat)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.tP6)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.tP5)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.tP4)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.tP3)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.tP2)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.tP1)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Green
        Me.GroupBox6.Location = New System.Drawing.Point(13, 280)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(759, 70)
        Me.GroupBox6.TabIndex = 1520
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Prodej"
        '
        'ChRabat
        '
        Me.ChRabat.AutoSize = True
        Me.ChRabat.Enabled = False
        Me.ChRabat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChRabat.Location = New System.Drawing.Point(36, 40)
        Me.ChRabat.Name = "ChRabat"
        Me.ChRabat.Size = New System.Drawing.Size(84, 17)
        Me.ChRabat.TabIndex = 1533
        Me.ChRabat.Text = "Použít rabat"
        Me.ChRabat.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(26, 23)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(39, 13)
        Me.Label19.TabIndex = 1532
        Me.Label19.Text = "Rabat "
        '
        'tP6
        '
        Me.tP6.BackColor = System.Drawing.SystemColors.Control
        Me.tP6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "ProdejMalSDPHc", True))
        Me.tP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tP6.Location = New System.Drawing.Point(634, 39)
        Me.tP6.Name = "tP6"
        Me.tP6.ReadOnly = True
        Me.tP6.Size = New System.Drawing.Size(95, 20)
        Me.tP6.TabIndex = 1529
        Me.tP6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(632, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 13)
        Me.Label13.TabIndex = 1530
        Me.Label13.Text = "Celkem s DPH"
        '
        'tP5
        '
        Me.tP5.BackColor = System.Drawing.SystemColors.Control
        Me.tP5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "ProdejMalDPHc", True))
        Me.tP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tP5.Location = New System.Drawing.Point(533, 39)
        Me.tP5.Name = "tP5"
        Me.tP5.ReadOnly = True
        Me.tP5.Size = New System.Drawing.Size(95, 20)
        Me.tP5.TabIndex = 1527
        Me.tP5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(531, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 13)
        Me.Label14.TabIndex = 1528
        Me.Label14.Text = "Celkem DPH"
        '
        'tP4
        '
        Me.tP4.BackColor = System.Drawing.SystemColors.Control
        Me.tP4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "ProdejMalBezDPHc", True))
        Me.tP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tP4.Location = New System.Drawing.Point(432, 39)
        Me.tP4.Name = "tP4"
        Me.tP4.ReadOnly = True
        Me.tP4.Size = New System.Drawing.Size(95, 20)
        Me.tP4.TabIndex = 1525
        Me.tP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(430, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 13)
        Me.Label15.TabIndex = 1526
        Me.Label15.Text = "Celkem bez DPH"
        '
        'tP3
        '
        Me.tP3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tP3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "ProdejMalSPDH", True))
        Me.tP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tP3.Location = New System.Drawing.Point(331, 39)
        Me.tP3.Name = "tP3"
        Me.tP3.ReadOnly = True
        Me.tP3.Size = New System.Drawing.Size(95, 20)
        Me.tP3.TabIndex = 1523
        Me.tP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(329, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 13)
        Me.Label16.TabIndex = 1524
        Me.Label16.Text = "Za ks s DPH"
        '
        'tP2
        '
        Me.tP2.BackColor = System.Drawing.SystemColors.Control
        Me.tP2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "ProdejMalDPH", True))
        Me.tP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tP2.Location = New System.Drawing.Point(230, 39)
        Me.tP2.Name = "tP2"
        Me.tP2.ReadOnly = True
        Me.tP2.Size = New System.Drawing.Size(95, 20)
        Me.tP2.TabIndex = 1521
        Me.tP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(228, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 13)
        Me.Label17.TabIndex = 1522
        Me.Label17.Text = "Za ks DPH"
        '
        'tP1
        '
        Me.tP1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tP1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovyBindingSource, "ProdejMalBezDPH", True))
        Me.tP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tP1.Location = New System.Drawing.Point(129, 39)
        Me.tP1.Name = "tP1"
        Me.tP1.ReadOnly = True
        Me.tP1.Size = New System.Drawing.Size(95, 20)
        Me.tP1.TabIndex = 1519
        Me.tP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(127, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 13)
        Me.Label18.TabIndex = 1520
        Me.Label18.Text = "Za ks bez DPH"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(268, 156)
        Me.Panel1.TabIndex = 1529
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MalDataGridView, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 400)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(784, 162)
        Me.TableLayoutPanel1.TabIndex = 1530
        '
        'MaloobchodNovySumTableAdapter
        '
        Me.MaloobchodNovySumTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Adresar1TableAdapter = Nothing
        Me.TableAdapterManager.AdresarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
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
        Me.TableAdapterManager.MaloobchodImportTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodKosikTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodNovyTableAdapter = Me.MaloobchodNovyTableAdapter
        Me.TableAdapterManager.MaloobchodPredmetTableAdapter = Nothing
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
        Me.TableAdapterManager.VaPImportTableAdapter = Nothing
        Me.TableAdapterManager.Zastavarna2TableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaImportTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPrevodVaPTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPropadTableAdapter = Nothing
        '
        'MaloobchodNovyTableAdapter
        '
        Me.MaloobchodNovyTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodDodavateleTableAdapter
        '
        Me.MaloobchodDodavateleTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodSkupinyTableAdapter
        '
        Me.MaloobchodSkupinyTableAdapter.ClearBeforeFill = True
        '
        'IDMal1BindingSource
        '
        Me.IDMal1BindingSource.DataMember = "IDMal1"
        Me.IDMal1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'IDMal1TableAdapter
        '
        Me.IDMal1TableAdapter.ClearBeforeFill = True
        '
        'MaloobchodPredmet2TableAdapter
        '
        Me.MaloobchodPredmet2TableAdapter.ClearBeforeFill = True
        '
        'NastaveniBindingSource
        '
        Me.NastaveniBindingSource.DataMember = "Nastaveni"
        Me.NastaveniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'NastaveniTableAdapter
        '
        Me.NastaveniTableAdapter.ClearBeforeFill = True
        '
        'InfoFyBindingSource
        '
        Me.InfoFyBindingSource.DataMember = "InfoFy"
        Me.InfoFyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'InfoFyTableAdapter
        '
        Me.InfoFyTableAdapter.ClearBeforeFill = True
        '
        'PokladnaTableAdapter
        '
        Me.PokladnaTableAdapter.ClearBeforeFill = True
        '
        'PokladnaBindingSource
        '
        Me.PokladnaBindingSource.DataMember = "Pokladna"
        Me.PokladnaBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'IDPokladny1BindingSource
        '
        Me.IDPokladny1BindingSource.DataMember = "IDPokladny1"
        Me.IDPokladny1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'IDPokladny1TableAdapter
        '
        Me.IDPokladny1TableAdapter.ClearBeforeFill = True
        '
        'PageSetupDialog2
        '
        Me.PageSetupDialog2.Document = Me.PrintDocument2
        '
        'PrintPreviewDialog2
        '
        Me.PrintPreviewDialog2.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog2.Document = Me.PrintDocument2
        Me.PrintPreviewDialog2.Enabled = True
        Me.PrintPreviewDialog2.Icon = CType(resources.GetObject("PrintPreviewDialog2.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog2.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog2.Visible = False
        '
        'tlUlozMal
        '
        Me.tlUlozMal.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlUlozMal.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlUlozMal.ForeColor = System.Drawing.Color.White
        Me.tlUlozMal.Location = New System.Drawing.Point(605, 356)
        Me.tlUlozMal.Name = "tlUlozMal"
        Me.tlUlozMal.Size = New System.Drawing.Size(60, 25)
        Me.tlUlozMal.TabIndex = 1531
        Me.tlUlozMal.Text = "Uložit"
        Me.tlUlozMal.UseVisualStyleBackColor = False
        Me.tlUlozMal.Visible = False
        '
        'MaloobchodNovy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.tlUlozMal)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.tlVymazatPolozku)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.tlNaskladnit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.tDokladMal)
        Me.Controls.Add(Me.txStavZastavarna)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "MaloobchodNovy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Maloobchod"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.MaloobchodNovyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.MaloobchodNovySumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodPredmet2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodSkupinyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodDodavateleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.IDMal1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDPokladny1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
