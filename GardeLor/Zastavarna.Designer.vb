Partial Class Zastavarna
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Zastavarna))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txDatumZastavy = New System.Windows.Forms.TextBox()
        Me.Zastavarna2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txDatumZruseni = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txDatumPrevedeni = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txDatumVyplaceni = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AdresarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ZastavarnaPredmetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LbSkupina = New System.Windows.Forms.ComboBox()
        Me.SkupinyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txPrislusenstvi = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txDoporucenyProdej = New System.Windows.Forms.TextBox()
        Me.txPoplatek = New System.Windows.Forms.TextBox()
        Me.txPujceno = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.CelkemVraceno = New System.Windows.Forms.TextBox()
        Me.ZastavarnaSoucetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CelkemPujceno = New System.Windows.Forms.TextBox()
        Me.LbDnyZastavy = New System.Windows.Forms.ComboBox()
        Me.DnuZastavy1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DnuZastavyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txVratit = New System.Windows.Forms.TextBox()
        Me.txDny = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Zastavarna2DataGridView = New System.Windows.Forms.DataGridView()
        Me.IDZastavarnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PredmetZastavarnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zastavarna2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Zastavarna2TableAdapter()
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager()
        Me.tlUlozit = New System.Windows.Forms.Button()
        Me.tlVymazatPolozku = New System.Windows.Forms.Button()
        Me.AdresarTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.AdresarTableAdapter()
        Me.txStavZastavarna = New System.Windows.Forms.TextBox()
        Me.txSmlouvaZastavarny = New System.Windows.Forms.TextBox()
        Me.ZastavarnaPredmetTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaPredmetTableAdapter()
        Me.SkupinyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.SkupinyTableAdapter()
        Me.DnuZastavyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.DnuZastavyTableAdapter()
        Me.ZastavarnaSoucetTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaSoucetTableAdapter()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.InfoFyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InfoFyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ZakaznikSouctyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZakaznikSouctyTableAdapter()
        Me.ZakaznikSouctyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaDetailTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaDetailTableAdapter()
        Me.DnuZastavy1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.DnuZastavy1TableAdapter()
        Me.PokladnaTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaTableAdapter()
        Me.PokladnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaKopieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaKopieTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaKopieTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tPoznamka2 = New System.Windows.Forms.TextBox()
        Me.tUlozit = New System.Windows.Forms.Button()
        Me.IDZastavarna1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDZastavarna1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDZastavarna1TableAdapter()
        Me.IDPokladny1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDPokladny1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDPokladny1TableAdapter()
        Me.IDAdresar1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDAdresar1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDAdresar1TableAdapter()
        Me.GBZakaznik = New System.Windows.Forms.GroupBox()
        Me.ChVip = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.A72 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.A71 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tPropadle1 = New System.Windows.Forms.TextBox()
        Me.tAktivni1 = New System.Windows.Forms.TextBox()
        Me.tUkoncene1 = New System.Windows.Forms.TextBox()
        Me.P7 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.P5 = New System.Windows.Forms.Panel()
        Me.P4 = New System.Windows.Forms.Panel()
        Me.P3 = New System.Windows.Forms.Panel()
        Me.P2 = New System.Windows.Forms.Panel()
        Me.P1 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.P6 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.A13 = New System.Windows.Forms.TextBox()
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
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.HodnoceniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.HodnoceniTableAdapter()
        Me.HodnoceniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog2 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.tlTiskSmlouvy = New System.Windows.Forms.Button()
        Me.tlVlozitPozn = New System.Windows.Forms.Button()
        Me.tlZrusitSml = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.NastaveniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NastaveniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Zastavarna2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdresarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabZlato.SuspendLayout()
        Me.TabMobil.SuspendLayout()
        Me.TabPrislusenstvi.SuspendLayout()
        CType(Me.ZastavarnaPredmetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SkupinyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaSoucetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnuZastavy1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnuZastavyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Zastavarna2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZakaznikSouctyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaKopieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDZastavarna1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDPokladny1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDAdresar1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBZakaznik.SuspendLayout()
        Me.P7.SuspendLayout()
        Me.P1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HodnoceniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.txDatumZastavy)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txDatumZruseni)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txDatumPrevedeni)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txDatumVyplaceni)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(784, 40)
        Me.GroupBox1.TabIndex = 1311
        Me.GroupBox1.TabStop = False
        '
        'txDatumZastavy
        '
        Me.txDatumZastavy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txDatumZastavy.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txDatumZastavy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txDatumZastavy.Cursor = System.Windows.Forms.Cursors.No
        Me.txDatumZastavy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "DatumZastavyZastavarna", True))
        Me.txDatumZastavy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txDatumZastavy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txDatumZastavy.Location = New System.Drawing.Point(92, 17)
        Me.txDatumZastavy.Name = "txDatumZastavy"
        Me.txDatumZastavy.ReadOnly = True
        Me.txDatumZastavy.Size = New System.Drawing.Size(90, 13)
        Me.txDatumZastavy.TabIndex = 1314
        Me.txDatumZastavy.TabStop = False
        '
        'Zastavarna2BindingSource
        '
        Me.Zastavarna2BindingSource.DataMember = "Zastavarna2"
        Me.Zastavarna2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(492, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 1321
        Me.Label5.Text = "Zrušení"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txDatumZruseni
        '
        Me.txDatumZruseni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txDatumZruseni.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txDatumZruseni.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txDatumZruseni.Cursor = System.Windows.Forms.Cursors.No
        Me.txDatumZruseni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "DatumZruseniZastavarna", True))
        Me.txDatumZruseni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txDatumZruseni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txDatumZruseni.Location = New System.Drawing.Point(536, 18)
        Me.txDatumZruseni.Name = "txDatumZruseni"
        Me.txDatumZruseni.ReadOnly = True
        Me.txDatumZruseni.Size = New System.Drawing.Size(90, 13)
        Me.txDatumZruseni.TabIndex = 1320
        Me.txDatumZruseni.TabStop = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(338, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 1319
        Me.Label4.Text = "Převedení"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txDatumPrevedeni
        '
        Me.txDatumPrevedeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txDatumPrevedeni.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txDatumPrevedeni.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txDatumPrevedeni.Cursor = System.Windows.Forms.Cursors.No
        Me.txDatumPrevedeni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "DatumPrevedeniZastavarna", True))
        Me.txDatumPrevedeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txDatumPrevedeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txDatumPrevedeni.Location = New System.Drawing.Point(396, 18)
        Me.txDatumPrevedeni.Name = "txDatumPrevedeni"
        Me.txDatumPrevedeni.ReadOnly = True
        Me.txDatumPrevedeni.Size = New System.Drawing.Size(90, 13)
        Me.txDatumPrevedeni.TabIndex = 1318
        Me.txDatumPrevedeni.TabStop = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(185, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 1317
        Me.Label3.Text = "Vyplacení"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txDatumVyplaceni
        '
        Me.txDatumVyplaceni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txDatumVyplaceni.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txDatumVyplaceni.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txDatumVyplaceni.Cursor = System.Windows.Forms.Cursors.No
        Me.txDatumVyplaceni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "DatumVyplaceniZastavarna", True))
        Me.txDatumVyplaceni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txDatumVyplaceni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txDatumVyplaceni.Location = New System.Drawing.Point(240, 17)
        Me.txDatumVyplaceni.Name = "txDatumVyplaceni"
        Me.txDatumVyplaceni.ReadOnly = True
        Me.txDatumVyplaceni.Size = New System.Drawing.Size(90, 13)
        Me.txDatumVyplaceni.TabIndex = 1316
        Me.txDatumVyplaceni.TabStop = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(16, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 1315
        Me.Label2.Text = "Datum zástavy"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AdresarBindingSource
        '
        Me.AdresarBindingSource.DataMember = "Adresar"
        Me.AdresarBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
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
        Me.GroupBox2.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox2.Location = New System.Drawing.Point(242, 93)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(296, 440)
        Me.GroupBox2.TabIndex = 1455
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
        Me.webSearch.TabStop = False
        Me.webSearch.Text = "..."
        Me.webSearch.UseVisualStyleBackColor = False
        '
        'txVyrobniCislo
        '
        Me.txVyrobniCislo.BackColor = System.Drawing.Color.White
        Me.txVyrobniCislo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "SerioveCisloZastavarna", True))
        Me.txVyrobniCislo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txVyrobniCislo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txVyrobniCislo.Location = New System.Drawing.Point(19, 400)
        Me.txVyrobniCislo.Name = "txVyrobniCislo"
        Me.txVyrobniCislo.ReadOnly = True
        Me.txVyrobniCislo.Size = New System.Drawing.Size(257, 20)
        Me.txVyrobniCislo.TabIndex = 28
        '
        'txPoznamka
        '
        Me.txPoznamka.AcceptsReturn = True
        Me.txPoznamka.BackColor = System.Drawing.Color.White
        Me.txPoznamka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "PoznamkaZastavarna", True))
        Me.txPoznamka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPoznamka.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txPoznamka.HideSelection = False
        Me.txPoznamka.Location = New System.Drawing.Point(19, 327)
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
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(21, 311)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 13)
        Me.Label23.TabIndex = 1425
        Me.Label23.Text = "Poznámky"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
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
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(213, 83)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(34, 13)
        Me.Label30.TabIndex = 1343
        Me.Label30.Text = "Kusů "
        '
        'txKusuKovu
        '
        Me.txKusuKovu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "PocetKovuZastavarna", True))
        Me.txKusuKovu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txKusuKovu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txKusuKovu.Location = New System.Drawing.Point(168, 97)
        Me.txKusuKovu.Name = "txKusuKovu"
        Me.txKusuKovu.Size = New System.Drawing.Size(77, 20)
        Me.txKusuKovu.TabIndex = 20
        Me.txKusuKovu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(10, 9)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(26, 13)
        Me.Label44.TabIndex = 1341
        Me.Label44.Text = "Věc"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(213, 47)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(31, 13)
        Me.Label48.TabIndex = 1340
        Me.Label48.Text = "Kč/g"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(207, 9)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(38, 13)
        Me.Label47.TabIndex = 1339
        Me.Label47.Text = "Gramů"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(80, 9)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(39, 13)
        Me.Label45.TabIndex = 1337
        Me.Label45.Text = "Ryzost"
        '
        'txKcZaGram
        '
        Me.txKcZaGram.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "KcZaGramZastavarna", True))
        Me.txKcZaGram.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txKcZaGram.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txKcZaGram.Location = New System.Drawing.Point(168, 61)
        Me.txKcZaGram.Name = "txKcZaGram"
        Me.txKcZaGram.Size = New System.Drawing.Size(77, 20)
        Me.txKcZaGram.TabIndex = 19
        Me.txKcZaGram.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txGramu
        '
        Me.txGramu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "GramuZastavarna", True))
        Me.txGramu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txGramu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txGramu.Location = New System.Drawing.Point(168, 25)
        Me.txGramu.Name = "txGramu"
        Me.txGramu.Size = New System.Drawing.Size(77, 20)
        Me.txGramu.TabIndex = 18
        Me.txGramu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailZlato
        '
        Me.DetailZlato.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailZlato.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DetailZlato.FormattingEnabled = True
        Me.DetailZlato.Items.AddRange(New Object() {"Č. punc", "Kamen(y)", "VIP Klient"})
        Me.DetailZlato.Location = New System.Drawing.Point(79, 71)
        Me.DetailZlato.MultiColumn = True
        Me.DetailZlato.Name = "DetailZlato"
        Me.DetailZlato.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DetailZlato.Size = New System.Drawing.Size(88, 47)
        Me.DetailZlato.TabIndex = 17
        '
        'RyzostZlato
        '
        Me.RyzostZlato.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RyzostZlato.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RyzostZlato.Items.AddRange(New Object() {"Au 585 / 1000", "Au 750 / 1000", "Ag 925 / 1000"})
        Me.RyzostZlato.Location = New System.Drawing.Point(79, 25)
        Me.RyzostZlato.Name = "RyzostZlato"
        Me.RyzostZlato.Size = New System.Drawing.Size(88, 41)
        Me.RyzostZlato.TabIndex = 16
        '
        'VecZlato
        '
        Me.VecZlato.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VecZlato.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VecZlato.Items.AddRange(New Object() {"Jiné", "Náramek", "Náušnice", "Prsten", "Přívěšek", "Řetízek"})
        Me.VecZlato.Location = New System.Drawing.Point(9, 25)
        Me.VecZlato.Name = "VecZlato"
        Me.VecZlato.Size = New System.Drawing.Size(69, 93)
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
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(7, 88)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(34, 13)
        Me.Label51.TabIndex = 1342
        Me.Label51.Text = "Kredit"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(19, 60)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(22, 13)
        Me.Label52.TabIndex = 1341
        Me.Label52.Text = "Pin"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(12, 32)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(31, 13)
        Me.Label53.TabIndex = 1340
        Me.Label53.Text = "Číslo"
        '
        'DetailMobil
        '
        Me.DetailMobil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DetailMobil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DetailMobil.FormattingEnabled = True
        Me.DetailMobil.Items.AddRange(New Object() {"Nabíječka", "Záruční list", "Krabice", "Návod", "HF"})
        Me.DetailMobil.Location = New System.Drawing.Point(146, 27)
        Me.DetailMobil.Name = "DetailMobil"
        Me.DetailMobil.Size = New System.Drawing.Size(97, 79)
        Me.DetailMobil.TabIndex = 24
        '
        'txCisloMobil
        '
        Me.txCisloMobil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txCisloMobil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txCisloMobil.Location = New System.Drawing.Point(47, 27)
        Me.txCisloMobil.Name = "txCisloMobil"
        Me.txCisloMobil.Size = New System.Drawing.Size(93, 22)
        Me.txCisloMobil.TabIndex = 21
        '
        'txPinMobil
        '
        Me.txPinMobil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPinMobil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txPinMobil.Location = New System.Drawing.Point(47, 55)
        Me.txPinMobil.Name = "txPinMobil"
        Me.txPinMobil.Size = New System.Drawing.Size(93, 22)
        Me.txPinMobil.TabIndex = 22
        '
        'txKreditMobil
        '
        Me.txKreditMobil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txKreditMobil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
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
        Me.CheckedListBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckedListBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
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
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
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
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(29, 25)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 13)
        Me.Label22.TabIndex = 1419
        Me.Label22.Text = "Název"
        '
        'txPredmet
        '
        Me.txPredmet.BackColor = System.Drawing.Color.White
        Me.txPredmet.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txPredmet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "PredmetZastavarna", True))
        Me.txPredmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPredmet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txPredmet.Location = New System.Drawing.Point(73, 22)
        Me.txPredmet.Name = "txPredmet"
        Me.txPredmet.ReadOnly = True
        Me.txPredmet.Size = New System.Drawing.Size(161, 20)
        Me.txPredmet.TabIndex = 11
        '
        'txSkupina
        '
        Me.txSkupina.BackColor = System.Drawing.Color.White
        Me.txSkupina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txSkupina.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txSkupina.Location = New System.Drawing.Point(73, 49)
        Me.txSkupina.Name = "txSkupina"
        Me.txSkupina.ReadOnly = True
        Me.txSkupina.Size = New System.Drawing.Size(188, 20)
        Me.txSkupina.TabIndex = 13
        '
        'LbPredmet
        '
        Me.LbPredmet.DataSource = Me.ZastavarnaPredmetBindingSource
        Me.LbPredmet.DisplayMember = "PredmetZastavarna"
        Me.LbPredmet.Enabled = False
        Me.LbPredmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LbPredmet.FormattingEnabled = True
        Me.LbPredmet.Location = New System.Drawing.Point(73, 22)
        Me.LbPredmet.Name = "LbPredmet"
        Me.LbPredmet.Size = New System.Drawing.Size(180, 21)
        Me.LbPredmet.TabIndex = 12
        Me.LbPredmet.ValueMember = "PredmetZastavarna"
        '
        'ZastavarnaPredmetBindingSource
        '
        Me.ZastavarnaPredmetBindingSource.DataMember = "ZastavarnaPredmet"
        Me.ZastavarnaPredmetBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'LbSkupina
        '
        Me.LbSkupina.DataSource = Me.SkupinyBindingSource
        Me.LbSkupina.DisplayMember = "Skupiny"
        Me.LbSkupina.Enabled = False
        Me.LbSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LbSkupina.FormattingEnabled = True
        Me.LbSkupina.Location = New System.Drawing.Point(73, 49)
        Me.LbSkupina.Name = "LbSkupina"
        Me.LbSkupina.Size = New System.Drawing.Size(207, 21)
        Me.LbSkupina.TabIndex = 14
        '
        'SkupinyBindingSource
        '
        Me.SkupinyBindingSource.DataMember = "Skupiny"
        Me.SkupinyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'txPrislusenstvi
        '
        Me.txPrislusenstvi.AcceptsReturn = True
        Me.txPrislusenstvi.BackColor = System.Drawing.Color.White
        Me.txPrislusenstvi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "PrislusenstviZastavarna", True))
        Me.txPrislusenstvi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPrislusenstvi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txPrislusenstvi.HideSelection = False
        Me.txPrislusenstvi.Location = New System.Drawing.Point(19, 260)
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
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(21, 244)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 13)
        Me.Label31.TabIndex = 1426
        Me.Label31.Text = "Příslušenství"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(79, 25)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(26, 13)
        Me.Label25.TabIndex = 1460
        Me.Label25.Text = "Dny"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Maroon
        Me.Label28.Location = New System.Drawing.Point(52, 143)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 16)
        Me.Label28.TabIndex = 1464
        Me.Label28.Text = "Vrátit"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(8, 80)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(97, 13)
        Me.Label27.TabIndex = 1463
        Me.Label27.Text = "Doporučený prodej"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(59, 53)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(46, 13)
        Me.Label26.TabIndex = 1462
        Me.Label26.Text = "Půjčeno"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(56, 107)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(49, 13)
        Me.Label29.TabIndex = 1461
        Me.Label29.Text = "Poplatek"
        '
        'txDoporucenyProdej
        '
        Me.txDoporucenyProdej.BackColor = System.Drawing.SystemColors.Window
        Me.txDoporucenyProdej.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "ProdejZastavarna", True))
        Me.txDoporucenyProdej.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txDoporucenyProdej.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txDoporucenyProdej.Location = New System.Drawing.Point(111, 76)
        Me.txDoporucenyProdej.Name = "txDoporucenyProdej"
        Me.txDoporucenyProdej.ReadOnly = True
        Me.txDoporucenyProdej.Size = New System.Drawing.Size(95, 20)
        Me.txDoporucenyProdej.TabIndex = 32
        Me.txDoporucenyProdej.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txPoplatek
        '
        Me.txPoplatek.BackColor = System.Drawing.SystemColors.Control
        Me.txPoplatek.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "PoplatekZastavarna", True))
        Me.txPoplatek.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPoplatek.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txPoplatek.Location = New System.Drawing.Point(111, 103)
        Me.txPoplatek.Name = "txPoplatek"
        Me.txPoplatek.ReadOnly = True
        Me.txPoplatek.Size = New System.Drawing.Size(95, 20)
        Me.txPoplatek.TabIndex = 1459
        Me.txPoplatek.TabStop = False
        Me.txPoplatek.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txPujceno
        '
        Me.txPujceno.BackColor = System.Drawing.SystemColors.Window
        Me.txPujceno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "ZastavenoZaZastavarna", True))
        Me.txPujceno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPujceno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txPujceno.Location = New System.Drawing.Point(111, 49)
        Me.txPujceno.Name = "txPujceno"
        Me.txPujceno.ReadOnly = True
        Me.txPujceno.Size = New System.Drawing.Size(95, 20)
        Me.txPujceno.TabIndex = 31
        Me.txPujceno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(31, 26)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(46, 13)
        Me.Label39.TabIndex = 1468
        Me.Label39.Text = "Půjčeno"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(45, 52)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(31, 13)
        Me.Label36.TabIndex = 1467
        Me.Label36.Text = "Vrátit"
        '
        'CelkemVraceno
        '
        Me.CelkemVraceno.BackColor = System.Drawing.SystemColors.Control
        Me.CelkemVraceno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZastavarnaSoucetBindingSource, "VracenoZastavarna3", True))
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
        'ZastavarnaSoucetBindingSource
        '
        Me.ZastavarnaSoucetBindingSource.DataMember = "ZastavarnaSoucet"
        Me.ZastavarnaSoucetBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'CelkemPujceno
        '
        Me.CelkemPujceno.BackColor = System.Drawing.SystemColors.Control
        Me.CelkemPujceno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZastavarnaSoucetBindingSource, "ZastavenoZaZastavarna1", True))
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
        'LbDnyZastavy
        '
        Me.LbDnyZastavy.DataSource = Me.DnuZastavy1BindingSource
        Me.LbDnyZastavy.DisplayMember = "Dnu"
        Me.LbDnyZastavy.Enabled = False
        Me.LbDnyZastavy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LbDnyZastavy.FormattingEnabled = True
        Me.LbDnyZastavy.Location = New System.Drawing.Point(111, 22)
        Me.LbDnyZastavy.Name = "LbDnyZastavy"
        Me.LbDnyZastavy.Size = New System.Drawing.Size(95, 21)
        Me.LbDnyZastavy.TabIndex = 30
        '
        'DnuZastavy1BindingSource
        '
        Me.DnuZastavy1BindingSource.DataMember = "DnuZastavy1"
        Me.DnuZastavy1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'DnuZastavyBindingSource
        '
        Me.DnuZastavyBindingSource.DataMember = "DnuZastavy"
        Me.DnuZastavyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.txVratit)
        Me.GroupBox3.Controls.Add(Me.txDny)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.LbDnyZastavy)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.txDoporucenyProdej)
        Me.GroupBox3.Controls.Add(Me.txPoplatek)
        Me.GroupBox3.Controls.Add(Me.txPujceno)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox3.Location = New System.Drawing.Point(552, 93)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(219, 175)
        Me.GroupBox3.TabIndex = 1470
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Výpočet"
        '
        'txVratit
        '
        Me.txVratit.BackColor = System.Drawing.Color.White
        Me.txVratit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "VracenoZastavarna", True))
        Me.txVratit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txVratit.Location = New System.Drawing.Point(96, 140)
        Me.txVratit.Name = "txVratit"
        Me.txVratit.ReadOnly = True
        Me.txVratit.Size = New System.Drawing.Size(110, 22)
        Me.txVratit.TabIndex = 1465
        Me.txVratit.TabStop = False
        Me.txVratit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txDny
        '
        Me.txDny.BackColor = System.Drawing.Color.White
        Me.txDny.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "DnuZastavarna", True))
        Me.txDny.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txDny.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txDny.Location = New System.Drawing.Point(111, 22)
        Me.txDny.Name = "txDny"
        Me.txDny.ReadOnly = True
        Me.txDny.Size = New System.Drawing.Size(75, 20)
        Me.txDny.TabIndex = 29
        Me.txDny.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CelkemVraceno)
        Me.GroupBox4.Controls.Add(Me.CelkemPujceno)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox4.Location = New System.Drawing.Point(552, 335)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(221, 77)
        Me.GroupBox4.TabIndex = 1471
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Celkem na smlouvě"
        '
        'Zastavarna2DataGridView
        '
        Me.Zastavarna2DataGridView.AllowUserToAddRows = False
        Me.Zastavarna2DataGridView.AllowUserToDeleteRows = False
        Me.Zastavarna2DataGridView.AutoGenerateColumns = False
        Me.Zastavarna2DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Zastavarna2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Zastavarna2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDZastavarnaDataGridViewTextBoxColumn, Me.PredmetZastavarnaDataGridViewTextBoxColumn})
        Me.Zastavarna2DataGridView.DataSource = Me.Zastavarna2BindingSource
        Me.Zastavarna2DataGridView.Enabled = False
        Me.Zastavarna2DataGridView.Location = New System.Drawing.Point(553, 422)
        Me.Zastavarna2DataGridView.Name = "Zastavarna2DataGridView"
        Me.Zastavarna2DataGridView.ReadOnly = True
        Me.Zastavarna2DataGridView.RowHeadersWidth = 20
        Me.Zastavarna2DataGridView.Size = New System.Drawing.Size(219, 106)
        Me.Zastavarna2DataGridView.TabIndex = 1473
        '
        'IDZastavarnaDataGridViewTextBoxColumn
        '
        Me.IDZastavarnaDataGridViewTextBoxColumn.DataPropertyName = "ID-Zastavarna"
        Me.IDZastavarnaDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDZastavarnaDataGridViewTextBoxColumn.Name = "IDZastavarnaDataGridViewTextBoxColumn"
        Me.IDZastavarnaDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDZastavarnaDataGridViewTextBoxColumn.Width = 30
        '
        'PredmetZastavarnaDataGridViewTextBoxColumn
        '
        Me.PredmetZastavarnaDataGridViewTextBoxColumn.DataPropertyName = "PredmetZastavarna"
        Me.PredmetZastavarnaDataGridViewTextBoxColumn.HeaderText = "Předmět"
        Me.PredmetZastavarnaDataGridViewTextBoxColumn.Name = "PredmetZastavarnaDataGridViewTextBoxColumn"
        Me.PredmetZastavarnaDataGridViewTextBoxColumn.ReadOnly = True
        Me.PredmetZastavarnaDataGridViewTextBoxColumn.Width = 150
        '
        'Zastavarna2TableAdapter
        '
        Me.Zastavarna2TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Zastavarna2TableAdapter = Me.Zastavarna2TableAdapter
        Me.TableAdapterManager.ZastavarnaImportTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPrevodVaPTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPropadTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaSmlTypTableAdapter = Nothing
        '
        'tlUlozit
        '
        Me.tlUlozit.AutoSize = True
        Me.tlUlozit.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlUlozit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlUlozit.ForeColor = System.Drawing.Color.White
        Me.tlUlozit.Location = New System.Drawing.Point(647, 283)
        Me.tlUlozit.Name = "tlUlozit"
        Me.tlUlozit.Size = New System.Drawing.Size(126, 25)
        Me.tlUlozit.TabIndex = 34
        Me.tlUlozit.Text = "Přidat položku / Uložit"
        Me.tlUlozit.UseVisualStyleBackColor = False
        Me.tlUlozit.Visible = False
        '
        'tlVymazatPolozku
        '
        Me.tlVymazatPolozku.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlVymazatPolozku.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlVymazatPolozku.ForeColor = System.Drawing.Color.White
        Me.tlVymazatPolozku.Location = New System.Drawing.Point(552, 283)
        Me.tlVymazatPolozku.Name = "tlVymazatPolozku"
        Me.tlVymazatPolozku.Size = New System.Drawing.Size(60, 25)
        Me.tlVymazatPolozku.TabIndex = 1476
        Me.tlVymazatPolozku.Text = "Vymazat"
        Me.tlVymazatPolozku.UseVisualStyleBackColor = False
        Me.tlVymazatPolozku.Visible = False
        '
        'AdresarTableAdapter
        '
        Me.AdresarTableAdapter.ClearBeforeFill = True
        '
        'txStavZastavarna
        '
        Me.txStavZastavarna.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txStavZastavarna.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txStavZastavarna.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txStavZastavarna.Cursor = System.Windows.Forms.Cursors.No
        Me.txStavZastavarna.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "StavZastavarna", True))
        Me.txStavZastavarna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txStavZastavarna.ForeColor = System.Drawing.Color.Maroon
        Me.txStavZastavarna.Location = New System.Drawing.Point(385, 14)
        Me.txStavZastavarna.Name = "txStavZastavarna"
        Me.txStavZastavarna.ReadOnly = True
        Me.txStavZastavarna.Size = New System.Drawing.Size(195, 15)
        Me.txStavZastavarna.TabIndex = 1322
        Me.txStavZastavarna.TabStop = False
        '
        'txSmlouvaZastavarny
        '
        Me.txSmlouvaZastavarny.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txSmlouvaZastavarny.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txSmlouvaZastavarny.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txSmlouvaZastavarny.Cursor = System.Windows.Forms.Cursors.No
        Me.txSmlouvaZastavarny.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "SmlouvaZastavarna", True))
        Me.txSmlouvaZastavarny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txSmlouvaZastavarny.ForeColor = System.Drawing.Color.Maroon
        Me.txSmlouvaZastavarny.Location = New System.Drawing.Point(657, 14)
        Me.txSmlouvaZastavarny.Name = "txSmlouvaZastavarny"
        Me.txSmlouvaZastavarny.ReadOnly = True
        Me.txSmlouvaZastavarny.Size = New System.Drawing.Size(110, 15)
        Me.txSmlouvaZastavarny.TabIndex = 1322
        Me.txSmlouvaZastavarny.TabStop = False
        '
        'ZastavarnaPredmetTableAdapter
        '
        Me.ZastavarnaPredmetTableAdapter.ClearBeforeFill = True
        '
        'SkupinyTableAdapter
        '
        Me.SkupinyTableAdapter.ClearBeforeFill = True
        '
        'DnuZastavyTableAdapter
        '
        Me.DnuZastavyTableAdapter.ClearBeforeFill = True
        '
        'ZastavarnaSoucetTableAdapter
        '
        Me.ZastavarnaSoucetTableAdapter.ClearBeforeFill = True
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Maroon
        Me.Label32.Location = New System.Drawing.Point(586, 14)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(75, 16)
        Me.Label32.TabIndex = 1322
        Me.Label32.Text = "Smluva č."
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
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
        'ZakaznikSouctyTableAdapter
        '
        Me.ZakaznikSouctyTableAdapter.ClearBeforeFill = True
        '
        'ZakaznikSouctyBindingSource
        '
        Me.ZakaznikSouctyBindingSource.DataMember = "ZakaznikSoucty"
        Me.ZakaznikSouctyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavarnaDetailBindingSource
        '
        Me.ZastavarnaDetailBindingSource.DataMember = "ZastavarnaDetail"
        Me.ZastavarnaDetailBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavarnaDetailTableAdapter
        '
        Me.ZastavarnaDetailTableAdapter.ClearBeforeFill = True
        '
        'DnuZastavy1TableAdapter
        '
        Me.DnuZastavy1TableAdapter.ClearBeforeFill = True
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
        'ZastavarnaKopieBindingSource
        '
        Me.ZastavarnaKopieBindingSource.DataMember = "ZastavarnaKopie"
        Me.ZastavarnaKopieBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavarnaKopieTableAdapter
        '
        Me.ZastavarnaKopieTableAdapter.ClearBeforeFill = True
        '
        'tPoznamka2
        '
        Me.tPoznamka2.AcceptsReturn = True
        Me.tPoznamka2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Zastavarna2BindingSource, "Poznamka2Zastavarna", True))
        Me.tPoznamka2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tPoznamka2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPoznamka2.ForeColor = System.Drawing.Color.Red
        Me.tPoznamka2.HideSelection = False
        Me.tPoznamka2.Location = New System.Drawing.Point(0, 535)
        Me.tPoznamka2.Name = "tPoznamka2"
        Me.tPoznamka2.ReadOnly = True
        Me.tPoznamka2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tPoznamka2.Size = New System.Drawing.Size(784, 26)
        Me.tPoznamka2.TabIndex = 1479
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
        Me.tUlozit.TabIndex = 1480
        Me.tUlozit.Text = "Uložit"
        Me.tUlozit.UseVisualStyleBackColor = False
        Me.tUlozit.Visible = False
        '
        'IDZastavarna1BindingSource
        '
        Me.IDZastavarna1BindingSource.DataMember = "IDZastavarna1"
        Me.IDZastavarna1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'IDZastavarna1TableAdapter
        '
        Me.IDZastavarna1TableAdapter.ClearBeforeFill = True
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
        'IDAdresar1BindingSource
        '
        Me.IDAdresar1BindingSource.DataMember = "IDAdresar1"
        Me.IDAdresar1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'IDAdresar1TableAdapter
        '
        Me.IDAdresar1TableAdapter.ClearBeforeFill = True
        '
        'GBZakaznik
        '
        Me.GBZakaznik.BackColor = System.Drawing.SystemColors.Control
        Me.GBZakaznik.Controls.Add(Me.ChVip)
        Me.GBZakaznik.Controls.Add(Me.Label35)
        Me.GBZakaznik.Controls.Add(Me.A72)
        Me.GBZakaznik.Controls.Add(Me.Label34)
        Me.GBZakaznik.Controls.Add(Me.A71)
        Me.GBZakaznik.Controls.Add(Me.Label15)
        Me.GBZakaznik.Controls.Add(Me.Label18)
        Me.GBZakaznik.Controls.Add(Me.Label19)
        Me.GBZakaznik.Controls.Add(Me.tPropadle1)
        Me.GBZakaznik.Controls.Add(Me.tAktivni1)
        Me.GBZakaznik.Controls.Add(Me.tUkoncene1)
        Me.GBZakaznik.Controls.Add(Me.P7)
        Me.GBZakaznik.Controls.Add(Me.P5)
        Me.GBZakaznik.Controls.Add(Me.P4)
        Me.GBZakaznik.Controls.Add(Me.P3)
        Me.GBZakaznik.Controls.Add(Me.P2)
        Me.GBZakaznik.Controls.Add(Me.P1)
        Me.GBZakaznik.Controls.Add(Me.P6)
        Me.GBZakaznik.Controls.Add(Me.Label12)
        Me.GBZakaznik.Controls.Add(Me.Label20)
        Me.GBZakaznik.Controls.Add(Me.Label1)
        Me.GBZakaznik.Controls.Add(Me.Label11)
        Me.GBZakaznik.Controls.Add(Me.Label10)
        Me.GBZakaznik.Controls.Add(Me.Label8)
        Me.GBZakaznik.Controls.Add(Me.Label6)
        Me.GBZakaznik.Controls.Add(Me.Label7)
        Me.GBZakaznik.Controls.Add(Me.Label9)
        Me.GBZakaznik.Controls.Add(Me.Label16)
        Me.GBZakaznik.Controls.Add(Me.A13)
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
        Me.GBZakaznik.Controls.Add(Me.TrackBar1)
        Me.GBZakaznik.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GBZakaznik.ForeColor = System.Drawing.Color.Maroon
        Me.GBZakaznik.Location = New System.Drawing.Point(14, 96)
        Me.GBZakaznik.Name = "GBZakaznik"
        Me.GBZakaznik.Size = New System.Drawing.Size(213, 437)
        Me.GBZakaznik.TabIndex = 1481
        Me.GBZakaznik.TabStop = False
        Me.GBZakaznik.Text = "Zákazník"
        '
        'ChVip
        '
        Me.ChVip.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AdresarBindingSource, "VIPAdresar", True))
        Me.ChVip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "VIPAdresar", True))
        Me.ChVip.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.AdresarBindingSource, "VIPAdresar", True))
        Me.ChVip.DisplayMember = "VIPAdresar"
        Me.ChVip.Enabled = False
        Me.ChVip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChVip.FormattingEnabled = True
        Me.ChVip.Items.AddRange(New Object() {"ne", "ano"})
        Me.ChVip.Location = New System.Drawing.Point(152, 228)
        Me.ChVip.Name = "ChVip"
        Me.ChVip.Size = New System.Drawing.Size(40, 21)
        Me.ChVip.TabIndex = 1466
        Me.ChVip.ValueMember = "VIPAdresar"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(24, 163)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(55, 13)
        Me.Label35.TabIndex = 1470
        Me.Label35.Text = "Místo nar."
        '
        'A72
        '
        Me.A72.BackColor = System.Drawing.Color.White
        Me.A72.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "MistoNarozeniAdresar", True))
        Me.A72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A72.Location = New System.Drawing.Point(82, 160)
        Me.A72.Name = "A72"
        Me.A72.ReadOnly = True
        Me.A72.Size = New System.Drawing.Size(110, 20)
        Me.A72.TabIndex = 7
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(15, 140)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(63, 13)
        Me.Label34.TabIndex = 1468
        Me.Label34.Text = "Platnost OP"
        '
        'A71
        '
        Me.A71.BackColor = System.Drawing.Color.White
        Me.A71.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "OPPlatnostDoAdresar", True))
        Me.A71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A71.Location = New System.Drawing.Point(82, 137)
        Me.A71.Name = "A71"
        Me.A71.ReadOnly = True
        Me.A71.Size = New System.Drawing.Size(110, 20)
        Me.A71.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(35, 306)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 13)
        Me.Label15.TabIndex = 1466
        Me.Label15.Text = "Aktivní"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(27, 352)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 13)
        Me.Label18.TabIndex = 1465
        Me.Label18.Text = "Propadlé"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(19, 329)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(57, 13)
        Me.Label19.TabIndex = 1464
        Me.Label19.Text = "Ukončené"
        '
        'tPropadle1
        '
        Me.tPropadle1.BackColor = System.Drawing.Color.White
        Me.tPropadle1.Cursor = System.Windows.Forms.Cursors.No
        Me.tPropadle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPropadle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tPropadle1.Location = New System.Drawing.Point(82, 349)
        Me.tPropadle1.Name = "tPropadle1"
        Me.tPropadle1.ReadOnly = True
        Me.tPropadle1.Size = New System.Drawing.Size(110, 20)
        Me.tPropadle1.TabIndex = 1463
        Me.tPropadle1.TabStop = False
        '
        'tAktivni1
        '
        Me.tAktivni1.BackColor = System.Drawing.Color.White
        Me.tAktivni1.Cursor = System.Windows.Forms.Cursors.No
        Me.tAktivni1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tAktivni1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tAktivni1.Location = New System.Drawing.Point(82, 303)
        Me.tAktivni1.Name = "tAktivni1"
        Me.tAktivni1.ReadOnly = True
        Me.tAktivni1.Size = New System.Drawing.Size(110, 20)
        Me.tAktivni1.TabIndex = 1462
        Me.tAktivni1.TabStop = False
        '
        'tUkoncene1
        '
        Me.tUkoncene1.BackColor = System.Drawing.Color.White
        Me.tUkoncene1.Cursor = System.Windows.Forms.Cursors.No
        Me.tUkoncene1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tUkoncene1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tUkoncene1.Location = New System.Drawing.Point(82, 326)
        Me.tUkoncene1.Name = "tUkoncene1"
        Me.tUkoncene1.ReadOnly = True
        Me.tUkoncene1.Size = New System.Drawing.Size(110, 20)
        Me.tUkoncene1.TabIndex = 1461
        Me.tUkoncene1.TabStop = False
        '
        'P7
        '
        Me.P7.BackColor = System.Drawing.Color.Red
        Me.P7.Controls.Add(Me.Label13)
        Me.P7.ForeColor = System.Drawing.Color.Red
        Me.P7.Location = New System.Drawing.Point(165, 377)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(31, 17)
        Me.P7.TabIndex = 1460
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(0, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "STOP"
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5.Location = New System.Drawing.Point(120, 377)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(24, 17)
        Me.P5.TabIndex = 1458
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.Yellow
        Me.P4.Location = New System.Drawing.Point(96, 377)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(24, 17)
        Me.P4.TabIndex = 1457
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P3.Location = New System.Drawing.Point(72, 377)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(24, 17)
        Me.P3.TabIndex = 1456
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P2.Location = New System.Drawing.Point(48, 377)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(24, 17)
        Me.P2.TabIndex = 1455
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.Lime
        Me.P1.Controls.Add(Me.Label14)
        Me.P1.Location = New System.Drawing.Point(21, 377)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(27, 17)
        Me.P1.TabIndex = 1454
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(4, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(18, 12)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "OK"
        '
        'P6
        '
        Me.P6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P6.Location = New System.Drawing.Point(144, 377)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(24, 17)
        Me.P6.TabIndex = 1459
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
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
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(126, 232)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 13)
        Me.Label20.TabIndex = 1445
        Me.Label20.Text = "VIP"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(31, 283)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 1425
        Me.Label1.Text = "Smlouvy"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(22, 254)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 1424
        Me.Label11.Text = "Poznámky"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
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
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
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
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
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
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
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
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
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
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(30, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 1418
        Me.Label16.Text = "Příjmení"
        '
        'A13
        '
        Me.A13.BackColor = System.Drawing.Color.White
        Me.A13.Cursor = System.Windows.Forms.Cursors.No
        Me.A13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "PocetSmluvAdresar", True))
        Me.A13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A13.Location = New System.Drawing.Point(82, 280)
        Me.A13.Name = "A13"
        Me.A13.ReadOnly = True
        Me.A13.Size = New System.Drawing.Size(110, 20)
        Me.A13.TabIndex = 1408
        Me.A13.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(13, 25)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 13)
        Me.Label17.TabIndex = 1417
        Me.Label17.Text = "Rodné číslo"
        '
        'A9
        '
        Me.A9.BackColor = System.Drawing.Color.White
        Me.A9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "MestoAdresar", True))
        Me.A9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A9.Location = New System.Drawing.Point(82, 206)
        Me.A9.Name = "A9"
        Me.A9.ReadOnly = True
        Me.A9.Size = New System.Drawing.Size(110, 20)
        Me.A9.TabIndex = 9
        '
        'A12
        '
        Me.A12.BackColor = System.Drawing.Color.White
        Me.A12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "PoznamkaAdresar", True))
        Me.A12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A12.Location = New System.Drawing.Point(82, 252)
        Me.A12.Name = "A12"
        Me.A12.ReadOnly = True
        Me.A12.Size = New System.Drawing.Size(110, 20)
        Me.A12.TabIndex = 12
        '
        'A10
        '
        Me.A10.BackColor = System.Drawing.Color.White
        Me.A10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "PSCAdresar", True))
        Me.A10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A10.Location = New System.Drawing.Point(82, 229)
        Me.A10.Name = "A10"
        Me.A10.ReadOnly = True
        Me.A10.Size = New System.Drawing.Size(40, 20)
        Me.A10.TabIndex = 10
        '
        'A8
        '
        Me.A8.BackColor = System.Drawing.Color.White
        Me.A8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "UliceAdresar", True))
        Me.A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A8.Location = New System.Drawing.Point(82, 183)
        Me.A8.Name = "A8"
        Me.A8.ReadOnly = True
        Me.A8.Size = New System.Drawing.Size(110, 20)
        Me.A8.TabIndex = 8
        '
        'A3
        '
        Me.A3.BackColor = System.Drawing.Color.White
        Me.A3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.A3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "RCAdresar", True))
        Me.A3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A3.Location = New System.Drawing.Point(82, 22)
        Me.A3.Name = "A3"
        Me.A3.ReadOnly = True
        Me.A3.Size = New System.Drawing.Size(110, 20)
        Me.A3.TabIndex = 1
        '
        'A7
        '
        Me.A7.BackColor = System.Drawing.Color.White
        Me.A7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "OPVydalAdresar", True))
        Me.A7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A7.Location = New System.Drawing.Point(82, 114)
        Me.A7.Name = "A7"
        Me.A7.ReadOnly = True
        Me.A7.Size = New System.Drawing.Size(110, 20)
        Me.A7.TabIndex = 5
        '
        'A6
        '
        Me.A6.BackColor = System.Drawing.Color.White
        Me.A6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "OPAdresar", True))
        Me.A6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A6.Location = New System.Drawing.Point(82, 91)
        Me.A6.Name = "A6"
        Me.A6.ReadOnly = True
        Me.A6.Size = New System.Drawing.Size(110, 20)
        Me.A6.TabIndex = 4
        '
        'A5
        '
        Me.A5.BackColor = System.Drawing.Color.White
        Me.A5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "JmenoAdresar", True))
        Me.A5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A5.Location = New System.Drawing.Point(82, 68)
        Me.A5.Name = "A5"
        Me.A5.ReadOnly = True
        Me.A5.Size = New System.Drawing.Size(110, 20)
        Me.A5.TabIndex = 3
        '
        'A4
        '
        Me.A4.BackColor = System.Drawing.Color.White
        Me.A4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "PrijmeniAdresar", True))
        Me.A4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A4.Location = New System.Drawing.Point(82, 45)
        Me.A4.Name = "A4"
        Me.A4.ReadOnly = True
        Me.A4.Size = New System.Drawing.Size(110, 20)
        Me.A4.TabIndex = 2
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.LargeChange = 4
        Me.TrackBar1.Location = New System.Drawing.Point(22, 388)
        Me.TrackBar1.Maximum = 6
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(172, 45)
        Me.TrackBar1.TabIndex = 1453
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'HodnoceniTableAdapter
        '
        Me.HodnoceniTableAdapter.ClearBeforeFill = True
        '
        'HodnoceniBindingSource
        '
        Me.HodnoceniBindingSource.DataMember = "Hodnoceni"
        Me.HodnoceniBindingSource.DataSource = Me._MyDatabase_1DataSet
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
        'tlTiskSmlouvy
        '
        Me.tlTiskSmlouvy.BackColor = System.Drawing.Color.Transparent
        Me.tlTiskSmlouvy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tlTiskSmlouvy.Location = New System.Drawing.Point(15, 8)
        Me.tlTiskSmlouvy.Name = "tlTiskSmlouvy"
        Me.tlTiskSmlouvy.Size = New System.Drawing.Size(78, 25)
        Me.tlTiskSmlouvy.TabIndex = 1482
        Me.tlTiskSmlouvy.Text = "Tisk smlouvy"
        Me.tlTiskSmlouvy.UseVisualStyleBackColor = False
        '
        'tlVlozitPozn
        '
        Me.tlVlozitPozn.BackColor = System.Drawing.Color.Transparent
        Me.tlVlozitPozn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tlVlozitPozn.Location = New System.Drawing.Point(99, 8)
        Me.tlVlozitPozn.Name = "tlVlozitPozn"
        Me.tlVlozitPozn.Size = New System.Drawing.Size(92, 25)
        Me.tlVlozitPozn.TabIndex = 1483
        Me.tlVlozitPozn.Text = "Vložit poznámku"
        Me.tlVlozitPozn.UseVisualStyleBackColor = False
        '
        'tlZrusitSml
        '
        Me.tlZrusitSml.BackColor = System.Drawing.Color.Transparent
        Me.tlZrusitSml.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tlZrusitSml.Location = New System.Drawing.Point(197, 8)
        Me.tlZrusitSml.Name = "tlZrusitSml"
        Me.tlZrusitSml.Size = New System.Drawing.Size(89, 25)
        Me.tlZrusitSml.TabIndex = 1484
        Me.tlZrusitSml.Text = "Zrušit smlouvu"
        Me.tlZrusitSml.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Controls.Add(Me.txStavZastavarna)
        Me.Panel1.Controls.Add(Me.txSmlouvaZastavarny)
        Me.Panel1.Controls.Add(Me.tlZrusitSml)
        Me.Panel1.Controls.Add(Me.tlVlozitPozn)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.tlTiskSmlouvy)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 40)
        Me.Panel1.TabIndex = 1485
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
        'Zastavarna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.GBZakaznik)
        Me.Controls.Add(Me.tPoznamka2)
        Me.Controls.Add(Me.tlVymazatPolozku)
        Me.Controls.Add(Me.Zastavarna2DataGridView)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.tlUlozit)
        Me.Controls.Add(Me.tUlozit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "Zastavarna"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zastavarna"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Zastavarna2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdresarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabZlato.ResumeLayout(False)
        Me.TabZlato.PerformLayout()
        Me.TabMobil.ResumeLayout(False)
        Me.TabMobil.PerformLayout()
        Me.TabPrislusenstvi.ResumeLayout(False)
        CType(Me.ZastavarnaPredmetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SkupinyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaSoucetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnuZastavy1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnuZastavyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Zastavarna2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZakaznikSouctyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaKopieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDZastavarna1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDPokladny1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDAdresar1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBZakaznik.ResumeLayout(False)
        Me.GBZakaznik.PerformLayout()
        Me.P7.ResumeLayout(False)
        Me.P7.PerformLayout()
        Me.P1.ResumeLayout(False)
        Me.P1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HodnoceniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
