Partial Class Vraceni2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vraceni2))
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Zastavarna2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.IDPokladny1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdresarTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.AdresarTableAdapter()
        Me.IDPokladny1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDPokladny1TableAdapter()
        Me.IDZastavarna1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDZastavarna1TableAdapter()
        Me.AdresarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VaP2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.VaP2TableAdapter()
        Me.PageSetupDialog2 = New System.Windows.Forms.PageSetupDialog()
        Me.VaP2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DnuZastavyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.DnuZastavyTableAdapter()
        Me.ZastavarnaKopieTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaKopieTableAdapter()
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager()
        Me.InfoFyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter()
        Me.NastaveniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter()
        Me.PokladnaTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaTableAdapter()
        Me.Zastavarna2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Zastavarna2TableAdapter()
        Me.DnuZastavyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PokladnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NastaveniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaKopieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaSoucetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InfoFyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDZastavarna1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaSoucetTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaSoucetTableAdapter()
        Me.tlVraceniZastay = New System.Windows.Forms.Button()
        Me.tlNovaZastava = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.tZaplatit = New System.Windows.Forms.TextBox()
        Me.ChProdlouzeni = New System.Windows.Forms.CheckBox()
        Me.GbProdlouzeni2 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cDnyProdlouzeni = New System.Windows.Forms.ComboBox()
        Me.chVPD = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chPoplatekZaplacen = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ChPPD = New System.Windows.Forms.CheckBox()
        Me.chZtrataSmlouvy = New System.Windows.Forms.CheckBox()
        Me.GbProdlouzeni = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tSmlouvaProdlouzeni = New System.Windows.Forms.TextBox()
        Me.tPocetProdlouzeni = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tDnuProdlouzeni = New System.Windows.Forms.TextBox()
        Me.tSplatnostProdlouzeni = New System.Windows.Forms.TextBox()
        Me.tVystaveniProdlouzeni = New System.Windows.Forms.TextBox()
        Me.tVratiProdl = New System.Windows.Forms.TextBox()
        Me.tPoplatekProdl = New System.Windows.Forms.TextBox()
        Me.tZastavenoProdl = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tCisloSmlouvy = New System.Windows.Forms.TextBox()
        Me.tProdlouzeni = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tUctovano = New System.Windows.Forms.TextBox()
        Me.tZaplaceno = New System.Windows.Forms.TextBox()
        Me.tSplatnost = New System.Windows.Forms.TextBox()
        Me.tRozdil = New System.Windows.Forms.TextBox()
        Me.tVystaveni = New System.Windows.Forms.TextBox()
        Me.tCenaCelkem = New System.Windows.Forms.TextBox()
        Me.tCenaPoplatek = New System.Windows.Forms.TextBox()
        Me.tCenaZastavni = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ChUkonceni = New System.Windows.Forms.CheckBox()
        Me.VaP3TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.VaP3TableAdapter()
        Me.VaP3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.Zastavarna2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDPokladny1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdresarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VaP2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnuZastavyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaKopieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaSoucetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDZastavarna1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GbProdlouzeni2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GbProdlouzeni.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.VaP3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'PrintDialog2
        '
        Me.PrintDialog2.Document = Me.PrintDocument2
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
        'IDPokladny1BindingSource
        '
        Me.IDPokladny1BindingSource.DataMember = "IDPokladny1"
        Me.IDPokladny1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'AdresarTableAdapter
        '
        Me.AdresarTableAdapter.ClearBeforeFill = True
        '
        'IDPokladny1TableAdapter
        '
        Me.IDPokladny1TableAdapter.ClearBeforeFill = True
        '
        'IDZastavarna1TableAdapter
        '
        Me.IDZastavarna1TableAdapter.ClearBeforeFill = True
        '
        'AdresarBindingSource
        '
        Me.AdresarBindingSource.DataMember = "Adresar"
        Me.AdresarBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'VaP2TableAdapter
        '
        Me.VaP2TableAdapter.ClearBeforeFill = True
        '
        'PageSetupDialog2
        '
        Me.PageSetupDialog2.Document = Me.PrintDocument2
        '
        'VaP2BindingSource
        '
        Me.VaP2BindingSource.DataMember = "VaP2"
        Me.VaP2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'DnuZastavyTableAdapter
        '
        Me.DnuZastavyTableAdapter.ClearBeforeFill = True
        '
        'ZastavarnaKopieTableAdapter
        '
        Me.ZastavarnaKopieTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Adresar1TableAdapter = Nothing
        Me.TableAdapterManager.AdresarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DnuZastavy1TableAdapter = Nothing
        Me.TableAdapterManager.DnuZastavyTableAdapter = Me.DnuZastavyTableAdapter
        Me.TableAdapterManager.DnuZastavyVIP1TableAdapter = Nothing
        Me.TableAdapterManager.DnuZastavyVIPTableAdapter = Nothing
        Me.TableAdapterManager.Dochazka2TableAdapter = Nothing
        Me.TableAdapterManager.DochazkaImport2TableAdapter = Nothing
        Me.TableAdapterManager.DochazkaImportTableAdapter = Nothing
        Me.TableAdapterManager.DochazkaTableAdapter = Nothing
        Me.TableAdapterManager.HodnoceniTableAdapter = Nothing
        Me.TableAdapterManager.ID_CislaTableAdapter = Nothing
        Me.TableAdapterManager.InfoFyTableAdapter = Me.InfoFyTableAdapter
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
        Me.TableAdapterManager.NastaveniTableAdapter = Me.NastaveniTableAdapter
        Me.TableAdapterManager.OpravneniTableAdapter = Nothing
        Me.TableAdapterManager.Pokladna1TableAdapter = Nothing
        Me.TableAdapterManager.PokladnaImportTableAdapter = Nothing
        Me.TableAdapterManager.PokladnaPoznamkyTableAdapter = Nothing
        Me.TableAdapterManager.PokladnaTableAdapter = Me.PokladnaTableAdapter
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
        'InfoFyTableAdapter
        '
        Me.InfoFyTableAdapter.ClearBeforeFill = True
        '
        'NastaveniTableAdapter
        '
        Me.NastaveniTableAdapter.ClearBeforeFill = True
        '
        'PokladnaTableAdapter
        '
        Me.PokladnaTableAdapter.ClearBeforeFill = True
        '
        'Zastavarna2TableAdapter
        '
        Me.Zastavarna2TableAdapter.ClearBeforeFill = True
        '
        'DnuZastavyBindingSource
        '
        Me.DnuZastavyBindingSource.DataMember = "DnuZastavy"
        Me.DnuZastavyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'PokladnaBindingSource
        '
        Me.PokladnaBindingSource.DataMember = "Pokladna"
        Me.PokladnaBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'NastaveniBindingSource
        '
        Me.NastaveniBindingSource.DataMember = "Nastaveni"
        Me.NastaveniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavarnaKopieBindingSource
        '
        Me.ZastavarnaKopieBindingSource.DataMember = "ZastavarnaKopie"
        Me.ZastavarnaKopieBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavarnaSoucetBindingSource
        '
        Me.ZastavarnaSoucetBindingSource.DataMember = "ZastavarnaSoucet"
        Me.ZastavarnaSoucetBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'InfoFyBindingSource
        '
        Me.InfoFyBindingSource.DataMember = "InfoFy"
        Me.InfoFyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'IDZastavarna1BindingSource
        '
        Me.IDZastavarna1BindingSource.DataMember = "IDZastavarna1"
        Me.IDZastavarna1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavarnaSoucetTableAdapter
        '
        Me.ZastavarnaSoucetTableAdapter.ClearBeforeFill = True
        '
        'tlVraceniZastay
        '
        Me.tlVraceniZastay.BackColor = System.Drawing.Color.Transparent
        Me.tlVraceniZastay.ForeColor = System.Drawing.Color.Green
        Me.tlVraceniZastay.Location = New System.Drawing.Point(168, 397)
        Me.tlVraceniZastay.Name = "tlVraceniZastay"
        Me.tlVraceniZastay.Size = New System.Drawing.Size(70, 30)
        Me.tlVraceniZastay.TabIndex = 1279
        Me.tlVraceniZastay.Text = "Zaúčtovat"
        Me.tlVraceniZastay.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlVraceniZastay.UseVisualStyleBackColor = False
        '
        'tlNovaZastava
        '
        Me.tlNovaZastava.BackColor = System.Drawing.Color.Transparent
        Me.tlNovaZastava.ForeColor = System.Drawing.Color.Maroon
        Me.tlNovaZastava.Location = New System.Drawing.Point(23, 397)
        Me.tlNovaZastava.Name = "tlNovaZastava"
        Me.tlNovaZastava.Size = New System.Drawing.Size(60, 30)
        Me.tlNovaZastava.TabIndex = 1278
        Me.tlNovaZastava.Text = "Zrušit"
        Me.tlNovaZastava.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlNovaZastava.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.tZaplatit)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox5.Location = New System.Drawing.Point(23, 326)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(215, 64)
        Me.GroupBox5.TabIndex = 1276
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Zákazník zaplatí"
        '
        'tZaplatit
        '
        Me.tZaplatit.BackColor = System.Drawing.Color.White
        Me.tZaplatit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tZaplatit.ForeColor = System.Drawing.Color.Green
        Me.tZaplatit.Location = New System.Drawing.Point(18, 26)
        Me.tZaplatit.Name = "tZaplatit"
        Me.tZaplatit.ReadOnly = True
        Me.tZaplatit.Size = New System.Drawing.Size(177, 26)
        Me.tZaplatit.TabIndex = 37
        Me.tZaplatit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChProdlouzeni
        '
        Me.ChProdlouzeni.AutoSize = True
        Me.ChProdlouzeni.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChProdlouzeni.ForeColor = System.Drawing.Color.Maroon
        Me.ChProdlouzeni.Location = New System.Drawing.Point(41, 57)
        Me.ChProdlouzeni.Name = "ChProdlouzeni"
        Me.ChProdlouzeni.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChProdlouzeni.Size = New System.Drawing.Size(98, 20)
        Me.ChProdlouzeni.TabIndex = 1277
        Me.ChProdlouzeni.Text = "Prodloužení"
        Me.ChProdlouzeni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChProdlouzeni.UseVisualStyleBackColor = False
        '
        'GbProdlouzeni2
        '
        Me.GbProdlouzeni2.Controls.Add(Me.Label22)
        Me.GbProdlouzeni2.Controls.Add(Me.TextBox2)
        Me.GbProdlouzeni2.Controls.Add(Me.Label17)
        Me.GbProdlouzeni2.Controls.Add(Me.TextBox1)
        Me.GbProdlouzeni2.Controls.Add(Me.Label16)
        Me.GbProdlouzeni2.Controls.Add(Me.cDnyProdlouzeni)
        Me.GbProdlouzeni2.Controls.Add(Me.chVPD)
        Me.GbProdlouzeni2.Controls.Add(Me.Label21)
        Me.GbProdlouzeni2.Controls.Add(Me.chPoplatekZaplacen)
        Me.GbProdlouzeni2.Enabled = False
        Me.GbProdlouzeni2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GbProdlouzeni2.ForeColor = System.Drawing.Color.Maroon
        Me.GbProdlouzeni2.Location = New System.Drawing.Point(23, 163)
        Me.GbProdlouzeni2.Name = "GbProdlouzeni2"
        Me.GbProdlouzeni2.Size = New System.Drawing.Size(215, 150)
        Me.GbProdlouzeni2.TabIndex = 1275
        Me.GbProdlouzeni2.TabStop = False
        Me.GbProdlouzeni2.Text = "Prodloužení smlouvy"
        Me.GbProdlouzeni2.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(161, 21)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 13)
        Me.Label22.TabIndex = 45
        Me.Label22.Text = "VIP"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DnuZastavyBindingSource, "ProcentVIP", True))
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(154, 36)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(37, 20)
        Me.TextBox2.TabIndex = 43
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(195, 39)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 13)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "%"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DnuZastavyBindingSource, "Procent", True))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(95, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(37, 20)
        Me.TextBox1.TabIndex = 34
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(136, 39)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 13)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "%"
        '
        'cDnyProdlouzeni
        '
        Me.cDnyProdlouzeni.DataSource = Me.DnuZastavyBindingSource
        Me.cDnyProdlouzeni.DisplayMember = "Dnu"
        Me.cDnyProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cDnyProdlouzeni.FormattingEnabled = True
        Me.cDnyProdlouzeni.Location = New System.Drawing.Point(18, 36)
        Me.cDnyProdlouzeni.Name = "cDnyProdlouzeni"
        Me.cDnyProdlouzeni.Size = New System.Drawing.Size(50, 21)
        Me.cDnyProdlouzeni.TabIndex = 39
        Me.cDnyProdlouzeni.ValueMember = "Dnu"
        '
        'chVPD
        '
        Me.chVPD.AutoSize = True
        Me.chVPD.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chVPD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chVPD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chVPD.Location = New System.Drawing.Point(18, 109)
        Me.chVPD.Name = "chVPD"
        Me.chVPD.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chVPD.Size = New System.Drawing.Size(149, 17)
        Me.chVPD.TabIndex = 41
        Me.chVPD.Text = "Výdajový pokladní doklad"
        Me.chVPD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chVPD.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(67, 39)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 13)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "Dnů"
        '
        'chPoplatekZaplacen
        '
        Me.chPoplatekZaplacen.AutoSize = True
        Me.chPoplatekZaplacen.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chPoplatekZaplacen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chPoplatekZaplacen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chPoplatekZaplacen.Location = New System.Drawing.Point(18, 77)
        Me.chPoplatekZaplacen.Name = "chPoplatekZaplacen"
        Me.chPoplatekZaplacen.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chPoplatekZaplacen.Size = New System.Drawing.Size(114, 17)
        Me.chPoplatekZaplacen.TabIndex = 40
        Me.chPoplatekZaplacen.Text = "Poplatek zaplacen"
        Me.chPoplatekZaplacen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chPoplatekZaplacen.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ChPPD)
        Me.GroupBox3.Controls.Add(Me.chZtrataSmlouvy)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Green
        Me.GroupBox3.Location = New System.Drawing.Point(23, 214)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(215, 99)
        Me.GroupBox3.TabIndex = 1274
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Ukončení smlouvy"
        '
        'ChPPD
        '
        Me.ChPPD.AutoSize = True
        Me.ChPPD.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChPPD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChPPD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ChPPD.Location = New System.Drawing.Point(18, 56)
        Me.ChPPD.Name = "ChPPD"
        Me.ChPPD.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChPPD.Size = New System.Drawing.Size(148, 17)
        Me.ChPPD.TabIndex = 19
        Me.ChPPD.Text = "Příjmový pokladní doklad"
        Me.ChPPD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChPPD.UseVisualStyleBackColor = False
        '
        'chZtrataSmlouvy
        '
        Me.chZtrataSmlouvy.AutoSize = True
        Me.chZtrataSmlouvy.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chZtrataSmlouvy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chZtrataSmlouvy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chZtrataSmlouvy.Location = New System.Drawing.Point(18, 27)
        Me.chZtrataSmlouvy.Name = "chZtrataSmlouvy"
        Me.chZtrataSmlouvy.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chZtrataSmlouvy.Size = New System.Drawing.Size(95, 17)
        Me.chZtrataSmlouvy.TabIndex = 18
        Me.chZtrataSmlouvy.Text = "Ztráta smlouvy"
        Me.chZtrataSmlouvy.UseVisualStyleBackColor = False
        '
        'GbProdlouzeni
        '
        Me.GbProdlouzeni.Controls.Add(Me.Label11)
        Me.GbProdlouzeni.Controls.Add(Me.tSmlouvaProdlouzeni)
        Me.GbProdlouzeni.Controls.Add(Me.tPocetProdlouzeni)
        Me.GbProdlouzeni.Controls.Add(Me.Label12)
        Me.GbProdlouzeni.Controls.Add(Me.Label13)
        Me.GbProdlouzeni.Controls.Add(Me.Label14)
        Me.GbProdlouzeni.Controls.Add(Me.Label15)
        Me.GbProdlouzeni.Controls.Add(Me.Label18)
        Me.GbProdlouzeni.Controls.Add(Me.Label19)
        Me.GbProdlouzeni.Controls.Add(Me.Label20)
        Me.GbProdlouzeni.Controls.Add(Me.tDnuProdlouzeni)
        Me.GbProdlouzeni.Controls.Add(Me.tSplatnostProdlouzeni)
        Me.GbProdlouzeni.Controls.Add(Me.tVystaveniProdlouzeni)
        Me.GbProdlouzeni.Controls.Add(Me.tVratiProdl)
        Me.GbProdlouzeni.Controls.Add(Me.tPoplatekProdl)
        Me.GbProdlouzeni.Controls.Add(Me.tZastavenoProdl)
        Me.GbProdlouzeni.Controls.Add(Me.DateTimePicker1)
        Me.GbProdlouzeni.Enabled = False
        Me.GbProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GbProdlouzeni.ForeColor = System.Drawing.Color.Maroon
        Me.GbProdlouzeni.Location = New System.Drawing.Point(13, 222)
        Me.GbProdlouzeni.Name = "GbProdlouzeni"
        Me.GbProdlouzeni.Size = New System.Drawing.Size(496, 204)
        Me.GbProdlouzeni.TabIndex = 1273
        Me.GbProdlouzeni.TabStop = False
        Me.GbProdlouzeni.Text = "Smlouva prodloužená"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(335, 162)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 13)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Vrátit"
        '
        'tSmlouvaProdlouzeni
        '
        Me.tSmlouvaProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tSmlouvaProdlouzeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tSmlouvaProdlouzeni.Location = New System.Drawing.Point(372, 27)
        Me.tSmlouvaProdlouzeni.Name = "tSmlouvaProdlouzeni"
        Me.tSmlouvaProdlouzeni.ReadOnly = True
        Me.tSmlouvaProdlouzeni.Size = New System.Drawing.Size(100, 20)
        Me.tSmlouvaProdlouzeni.TabIndex = 23
        Me.tSmlouvaProdlouzeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tPocetProdlouzeni
        '
        Me.tPocetProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPocetProdlouzeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tPocetProdlouzeni.Location = New System.Drawing.Point(372, 56)
        Me.tPocetProdlouzeni.Name = "tPocetProdlouzeni"
        Me.tPocetProdlouzeni.ReadOnly = True
        Me.tPocetProdlouzeni.Size = New System.Drawing.Size(100, 20)
        Me.tPocetProdlouzeni.TabIndex = 24
        Me.tPocetProdlouzeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(317, 135)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "Poplatek"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(294, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Číslo smlouvy"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(66, 61)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(75, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "Účtováno dnů"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(272, 61)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(94, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Počet prodloužení"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(294, 106)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 13)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "Zastaveno za"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(90, 135)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(51, 13)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "Splatnost"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(86, 106)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 13)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "Vystavení"
        '
        'tDnuProdlouzeni
        '
        Me.tDnuProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tDnuProdlouzeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tDnuProdlouzeni.Location = New System.Drawing.Point(147, 56)
        Me.tDnuProdlouzeni.Name = "tDnuProdlouzeni"
        Me.tDnuProdlouzeni.ReadOnly = True
        Me.tDnuProdlouzeni.Size = New System.Drawing.Size(100, 20)
        Me.tDnuProdlouzeni.TabIndex = 20
        Me.tDnuProdlouzeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tSplatnostProdlouzeni
        '
        Me.tSplatnostProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tSplatnostProdlouzeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tSplatnostProdlouzeni.Location = New System.Drawing.Point(147, 130)
        Me.tSplatnostProdlouzeni.Name = "tSplatnostProdlouzeni"
        Me.tSplatnostProdlouzeni.ReadOnly = True
        Me.tSplatnostProdlouzeni.Size = New System.Drawing.Size(100, 20)
        Me.tSplatnostProdlouzeni.TabIndex = 19
        Me.tSplatnostProdlouzeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tVystaveniProdlouzeni
        '
        Me.tVystaveniProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tVystaveniProdlouzeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tVystaveniProdlouzeni.Location = New System.Drawing.Point(147, 101)
        Me.tVystaveniProdlouzeni.Name = "tVystaveniProdlouzeni"
        Me.tVystaveniProdlouzeni.ReadOnly = True
        Me.tVystaveniProdlouzeni.Size = New System.Drawing.Size(100, 20)
        Me.tVystaveniProdlouzeni.TabIndex = 15
        Me.tVystaveniProdlouzeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tVratiProdl
        '
        Me.tVratiProdl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tVratiProdl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tVratiProdl.Location = New System.Drawing.Point(372, 159)
        Me.tVratiProdl.Name = "tVratiProdl"
        Me.tVratiProdl.ReadOnly = True
        Me.tVratiProdl.Size = New System.Drawing.Size(100, 20)
        Me.tVratiProdl.TabIndex = 21
        Me.tVratiProdl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tPoplatekProdl
        '
        Me.tPoplatekProdl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPoplatekProdl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tPoplatekProdl.Location = New System.Drawing.Point(372, 130)
        Me.tPoplatekProdl.Name = "tPoplatekProdl"
        Me.tPoplatekProdl.ReadOnly = True
        Me.tPoplatekProdl.Size = New System.Drawing.Size(100, 20)
        Me.tPoplatekProdl.TabIndex = 18
        Me.tPoplatekProdl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tZastavenoProdl
        '
        Me.tZastavenoProdl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tZastavenoProdl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tZastavenoProdl.Location = New System.Drawing.Point(372, 101)
        Me.tZastavenoProdl.Name = "tZastavenoProdl"
        Me.tZastavenoProdl.ReadOnly = True
        Me.tZastavenoProdl.Size = New System.Drawing.Size(100, 20)
        Me.tZastavenoProdl.TabIndex = 17
        Me.tZastavenoProdl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(147, 101)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(118, 20)
        Me.DateTimePicker1.TabIndex = 34
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.tCisloSmlouvy)
        Me.GroupBox1.Controls.Add(Me.tProdlouzeni)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.tUctovano)
        Me.GroupBox1.Controls.Add(Me.tZaplaceno)
        Me.GroupBox1.Controls.Add(Me.tSplatnost)
        Me.GroupBox1.Controls.Add(Me.tRozdil)
        Me.GroupBox1.Controls.Add(Me.tVystaveni)
        Me.GroupBox1.Controls.Add(Me.tCenaCelkem)
        Me.GroupBox1.Controls.Add(Me.tCenaPoplatek)
        Me.GroupBox1.Controls.Add(Me.tCenaZastavni)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Green
        Me.GroupBox1.Location = New System.Drawing.Point(13, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(496, 204)
        Me.GroupBox1.TabIndex = 1272
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Smlouva k ukončení"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Green
        Me.Label10.Location = New System.Drawing.Point(335, 162)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Vrátit"
        '
        'tCisloSmlouvy
        '
        Me.tCisloSmlouvy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCisloSmlouvy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tCisloSmlouvy.Location = New System.Drawing.Point(372, 27)
        Me.tCisloSmlouvy.Name = "tCisloSmlouvy"
        Me.tCisloSmlouvy.ReadOnly = True
        Me.tCisloSmlouvy.Size = New System.Drawing.Size(100, 20)
        Me.tCisloSmlouvy.TabIndex = 23
        Me.tCisloSmlouvy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tProdlouzeni
        '
        Me.tProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tProdlouzeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tProdlouzeni.Location = New System.Drawing.Point(372, 56)
        Me.tProdlouzeni.Name = "tProdlouzeni"
        Me.tProdlouzeni.ReadOnly = True
        Me.tProdlouzeni.Size = New System.Drawing.Size(100, 20)
        Me.tProdlouzeni.TabIndex = 24
        Me.tProdlouzeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(317, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Poplatek"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(294, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Číslo smlouvy"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(66, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 13)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Účtováno dnů"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(272, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Počet prodloužení"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(26, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Rozdíl dnů v příchodu"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(85, 164)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Zaplacení"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(294, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Zastaveno za"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(90, 135)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Splatnost"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(86, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Vystavení"
        '
        'tUctovano
        '
        Me.tUctovano.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tUctovano.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tUctovano.Location = New System.Drawing.Point(147, 56)
        Me.tUctovano.Name = "tUctovano"
        Me.tUctovano.ReadOnly = True
        Me.tUctovano.Size = New System.Drawing.Size(100, 20)
        Me.tUctovano.TabIndex = 20
        Me.tUctovano.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tZaplaceno
        '
        Me.tZaplaceno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tZaplaceno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tZaplaceno.Location = New System.Drawing.Point(147, 159)
        Me.tZaplaceno.Name = "tZaplaceno"
        Me.tZaplaceno.ReadOnly = True
        Me.tZaplaceno.Size = New System.Drawing.Size(100, 20)
        Me.tZaplaceno.TabIndex = 22
        Me.tZaplaceno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tSplatnost
        '
        Me.tSplatnost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tSplatnost.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tSplatnost.Location = New System.Drawing.Point(147, 130)
        Me.tSplatnost.Name = "tSplatnost"
        Me.tSplatnost.ReadOnly = True
        Me.tSplatnost.Size = New System.Drawing.Size(100, 20)
        Me.tSplatnost.TabIndex = 19
        Me.tSplatnost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tRozdil
        '
        Me.tRozdil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tRozdil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tRozdil.Location = New System.Drawing.Point(147, 27)
        Me.tRozdil.Name = "tRozdil"
        Me.tRozdil.ReadOnly = True
        Me.tRozdil.Size = New System.Drawing.Size(100, 20)
        Me.tRozdil.TabIndex = 16
        Me.tRozdil.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tVystaveni
        '
        Me.tVystaveni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tVystaveni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tVystaveni.Location = New System.Drawing.Point(147, 101)
        Me.tVystaveni.Name = "tVystaveni"
        Me.tVystaveni.ReadOnly = True
        Me.tVystaveni.Size = New System.Drawing.Size(100, 20)
        Me.tVystaveni.TabIndex = 15
        Me.tVystaveni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCenaCelkem
        '
        Me.tCenaCelkem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCenaCelkem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tCenaCelkem.Location = New System.Drawing.Point(372, 159)
        Me.tCenaCelkem.Name = "tCenaCelkem"
        Me.tCenaCelkem.ReadOnly = True
        Me.tCenaCelkem.Size = New System.Drawing.Size(100, 20)
        Me.tCenaCelkem.TabIndex = 21
        Me.tCenaCelkem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tCenaPoplatek
        '
        Me.tCenaPoplatek.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCenaPoplatek.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tCenaPoplatek.Location = New System.Drawing.Point(372, 130)
        Me.tCenaPoplatek.Name = "tCenaPoplatek"
        Me.tCenaPoplatek.ReadOnly = True
        Me.tCenaPoplatek.Size = New System.Drawing.Size(100, 20)
        Me.tCenaPoplatek.TabIndex = 18
        Me.tCenaPoplatek.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tCenaZastavni
        '
        Me.tCenaZastavni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCenaZastavni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tCenaZastavni.Location = New System.Drawing.Point(372, 101)
        Me.tCenaZastavni.Name = "tCenaZastavni"
        Me.tCenaZastavni.ReadOnly = True
        Me.tCenaZastavni.Size = New System.Drawing.Size(100, 20)
        Me.tCenaZastavni.TabIndex = 17
        Me.tCenaZastavni.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GbProdlouzeni2)
        Me.Panel1.Controls.Add(Me.ChUkonceni)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.tlVraceniZastay)
        Me.Panel1.Controls.Add(Me.tlNovaZastava)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.ChProdlouzeni)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(525, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(259, 441)
        Me.Panel1.TabIndex = 1280
        '
        'ChUkonceni
        '
        Me.ChUkonceni.AutoSize = True
        Me.ChUkonceni.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChUkonceni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChUkonceni.ForeColor = System.Drawing.Color.Green
        Me.ChUkonceni.Location = New System.Drawing.Point(41, 31)
        Me.ChUkonceni.Name = "ChUkonceni"
        Me.ChUkonceni.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChUkonceni.Size = New System.Drawing.Size(84, 20)
        Me.ChUkonceni.TabIndex = 1280
        Me.ChUkonceni.Text = "Ukončení"
        Me.ChUkonceni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChUkonceni.UseVisualStyleBackColor = False
        '
        'VaP3TableAdapter
        '
        Me.VaP3TableAdapter.ClearBeforeFill = True
        '
        'VaP3BindingSource
        '
        Me.VaP3BindingSource.DataMember = "VaP3"
        Me.VaP3BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Vraceni2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 441)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GbProdlouzeni)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 480)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 480)
        Me.Name = "Vraceni2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UKONČENÍ A PRODLOUŽENÍ SMLOUVY"
        CType(Me.Zastavarna2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDPokladny1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdresarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VaP2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnuZastavyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaKopieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaSoucetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDZastavarna1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GbProdlouzeni2.ResumeLayout(False)
        Me.GbProdlouzeni2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GbProdlouzeni.ResumeLayout(False)
        Me.GbProdlouzeni.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.VaP3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
