Partial Class MaloobchodNaskladnit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MaloobchodNaskladnit))
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.tNakupDatum = New System.Windows.Forms.TextBox()
        Me.Maloobchod2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.MaloobchodNovyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ProPřechodMeziŘádkyPožívejteKlávesuENTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoFyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NastaveniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter()
        Me.NastaveniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodPredmet2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodPredmet2TableAdapter()
        Me.InfoFyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter()
        Me.PokladnaTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaTableAdapter()
        Me.PokladnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog2 = New System.Windows.Forms.PageSetupDialog()
        Me.IDPokladny1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDPokladny1TableAdapter()
        Me.IDPokladny1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDMal1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDMal1TableAdapter()
        Me.IDMal1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodPredmet2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodNovySumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodSkupinyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodDodavateleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodNovySumTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodNovySumTableAdapter()
        Me.MaloobchodSkupinyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkupinyTableAdapter()
        Me.MaloobchodDodavateleTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodDodavateleTableAdapter()
        Me.MaloobchodNovyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodNovyTableAdapter()
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tDodavatel = New System.Windows.Forms.TextBox()
        Me.tFaktura = New System.Windows.Forms.TextBox()
        Me.CDodavatel = New System.Windows.Forms.ComboBox()
        Me.tSkupina = New System.Windows.Forms.TextBox()
        Me.CSkupina = New System.Windows.Forms.ComboBox()
        Me.tPoznamka = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.tPredmet = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CPredmet = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.tlNSDPH = New System.Windows.Forms.Button()
        Me.tEan = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tN2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tN1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tKs = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.tP2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tlVymazatPolozku = New System.Windows.Forms.Button()
        Me.tP3 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tP1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tlNaskladnit = New System.Windows.Forms.Button()
        Me.tlUlozMal = New System.Windows.Forms.Button()
        Me.ChRabat = New System.Windows.Forms.CheckBox()
        Me.MalDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumNakupuMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PredmetMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KusuMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalSDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.tKusuCel = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CelkemVraceno = New System.Windows.Forms.TextBox()
        Me.CelkemPujceno = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.MaloobchodDodavatele1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodDodavatele1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodDodavatele1TableAdapter()
        Me.MaloobchodSkupinyIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodSkupinyIDTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkupinyIDTableAdapter()
        Me.MaloobchodPredmet3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodPredmet3TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodPredmet3TableAdapter()
        Me.Maloobchod2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Maloobchod2TableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tKsC = New System.Windows.Forms.TextBox()
        Me.tProdejC = New System.Windows.Forms.TextBox()
        Me.tNakupC = New System.Windows.Forms.TextBox()
        CType(Me.Maloobchod2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodNovyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDPokladny1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDMal1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodPredmet2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodNovySumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodSkupinyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodDodavateleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.MalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.MaloobchodDodavatele1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodSkupinyIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodPredmet3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(107, 24)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 1322
        '
        'tNakupDatum
        '
        Me.tNakupDatum.BackColor = System.Drawing.SystemColors.Control
        Me.tNakupDatum.Cursor = System.Windows.Forms.Cursors.No
        Me.tNakupDatum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Maloobchod2BindingSource, "DatumNakupuMal", True))
        Me.tNakupDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.tNakupDatum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tNakupDatum.Location = New System.Drawing.Point(107, 24)
        Me.tNakupDatum.Name = "tNakupDatum"
        Me.tNakupDatum.Size = New System.Drawing.Size(126, 20)
        Me.tNakupDatum.TabIndex = 1
        Me.tNakupDatum.TabStop = False
        '
        'Maloobchod2BindingSource
        '
        Me.Maloobchod2BindingSource.DataMember = "Maloobchod2"
        Me.Maloobchod2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MaloobchodNovyBindingSource
        '
        Me.MaloobchodNovyBindingSource.DataMember = "MaloobchodNovy"
        Me.MaloobchodNovyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(22, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 13)
        Me.Label2.TabIndex = 1530
        Me.Label2.Text = "Datum Nákupu"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProPřechodMeziŘádkyPožívejteKlávesuENTERToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 43)
        Me.MenuStrip1.TabIndex = 1531
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ProPřechodMeziŘádkyPožívejteKlávesuENTERToolStripMenuItem
        '
        Me.ProPřechodMeziŘádkyPožívejteKlávesuENTERToolStripMenuItem.Enabled = False
        Me.ProPřechodMeziŘádkyPožívejteKlávesuENTERToolStripMenuItem.Name = "ProPřechodMeziŘádkyPožívejteKlávesuENTERToolStripMenuItem"
        Me.ProPřechodMeziŘádkyPožívejteKlávesuENTERToolStripMenuItem.Size = New System.Drawing.Size(274, 39)
        Me.ProPřechodMeziŘádkyPožívejteKlávesuENTERToolStripMenuItem.Text = "Pro přechod mezi řádky požívejte klávesu ENTER"
        '
        'InfoFyBindingSource
        '
        Me.InfoFyBindingSource.DataMember = "InfoFy"
        Me.InfoFyBindingSource.DataSource = Me._MyDatabase_1DataSet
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
        'MaloobchodPredmet2TableAdapter
        '
        Me.MaloobchodPredmet2TableAdapter.ClearBeforeFill = True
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
        'PageSetupDialog2
        '
        Me.PageSetupDialog2.Document = Me.PrintDocument2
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
        'IDMal1TableAdapter
        '
        Me.IDMal1TableAdapter.ClearBeforeFill = True
        '
        'IDMal1BindingSource
        '
        Me.IDMal1BindingSource.DataMember = "IDMal1"
        Me.IDMal1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodPredmet2BindingSource
        '
        Me.MaloobchodPredmet2BindingSource.DataMember = "MaloobchodPredmet2"
        Me.MaloobchodPredmet2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodNovySumBindingSource
        '
        Me.MaloobchodNovySumBindingSource.DataMember = "MaloobchodNovySum"
        Me.MaloobchodNovySumBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodSkupinyBindingSource
        '
        Me.MaloobchodSkupinyBindingSource.DataMember = "MaloobchodSkupiny"
        Me.MaloobchodSkupinyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodDodavateleBindingSource
        '
        Me.MaloobchodDodavateleBindingSource.DataMember = "MaloobchodDodavatele"
        Me.MaloobchodDodavateleBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodNovySumTableAdapter
        '
        Me.MaloobchodNovySumTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodSkupinyTableAdapter
        '
        Me.MaloobchodSkupinyTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodDodavateleTableAdapter
        '
        Me.MaloobchodDodavateleTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodNovyTableAdapter
        '
        Me.MaloobchodNovyTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.MaloobchodNovyTableAdapter = Me.MaloobchodNovyTableAdapter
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Window
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 1321
        Me.Label4.Text = "Přijatá faktura č."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(45, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 1526
        Me.Label1.Text = "Dodavatel"
        '
        'tDodavatel
        '
        Me.tDodavatel.BackColor = System.Drawing.SystemColors.Control
        Me.tDodavatel.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.tDodavatel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tDodavatel.Location = New System.Drawing.Point(107, 50)
        Me.tDodavatel.Name = "tDodavatel"
        Me.tDodavatel.ReadOnly = True
        Me.tDodavatel.Size = New System.Drawing.Size(141, 20)
        Me.tDodavatel.TabIndex = 2
        '
        'tFaktura
        '
        Me.tFaktura.BackColor = System.Drawing.SystemColors.Control
        Me.tFaktura.Cursor = System.Windows.Forms.Cursors.Default
        Me.tFaktura.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.tFaktura.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tFaktura.Location = New System.Drawing.Point(107, 77)
        Me.tFaktura.Name = "tFaktura"
        Me.tFaktura.ReadOnly = True
        Me.tFaktura.Size = New System.Drawing.Size(160, 20)
        Me.tFaktura.TabIndex = 6
        '
        'CDodavatel
        '
        Me.CDodavatel.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CDodavatel.DataSource = Me.MaloobchodDodavateleBindingSource
        Me.CDodavatel.DisplayMember = "NazevDod"
        Me.CDodavatel.Enabled = False
        Me.CDodavatel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CDodavatel.FormattingEnabled = True
        Me.CDodavatel.Location = New System.Drawing.Point(107, 50)
        Me.CDodavatel.Name = "CDodavatel"
        Me.CDodavatel.Size = New System.Drawing.Size(160, 21)
        Me.CDodavatel.TabIndex = 1525
        Me.CDodavatel.TabStop = False
        Me.CDodavatel.ValueMember = "NazevDod"
        '
        'tSkupina
        '
        Me.tSkupina.BackColor = System.Drawing.SystemColors.Control
        Me.tSkupina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.tSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tSkupina.Location = New System.Drawing.Point(107, 155)
        Me.tSkupina.Name = "tSkupina"
        Me.tSkupina.ReadOnly = True
        Me.tSkupina.Size = New System.Drawing.Size(141, 20)
        Me.tSkupina.TabIndex = 5
        '
        'CSkupina
        '
        Me.CSkupina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CSkupina.DataSource = Me.MaloobchodSkupinyBindingSource
        Me.CSkupina.DisplayMember = "Nazev"
        Me.CSkupina.Enabled = False
        Me.CSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CSkupina.FormattingEnabled = True
        Me.CSkupina.Location = New System.Drawing.Point(107, 155)
        Me.CSkupina.Name = "CSkupina"
        Me.CSkupina.Size = New System.Drawing.Size(160, 21)
        Me.CSkupina.TabIndex = 1536
        Me.CSkupina.TabStop = False
        Me.CSkupina.ValueMember = "Nazev"
        '
        'tPoznamka
        '
        Me.tPoznamka.AcceptsReturn = True
        Me.tPoznamka.BackColor = System.Drawing.SystemColors.Control
        Me.tPoznamka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPoznamka.HideSelection = False
        Me.tPoznamka.Location = New System.Drawing.Point(107, 181)
        Me.tPoznamka.Name = "tPoznamka"
        Me.tPoznamka.ReadOnly = True
        Me.tPoznamka.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tPoznamka.Size = New System.Drawing.Size(160, 20)
        Me.tPoznamka.TabIndex = 7
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(55, 158)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 13)
        Me.Label21.TabIndex = 1538
        Me.Label21.Text = "Skupina"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(45, 184)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 13)
        Me.Label23.TabIndex = 1539
        Me.Label23.Text = "Poznámky"
        '
        'tPredmet
        '
        Me.tPredmet.BackColor = System.Drawing.SystemColors.Control
        Me.tPredmet.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.tPredmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPredmet.Location = New System.Drawing.Point(107, 129)
        Me.tPredmet.Name = "tPredmet"
        Me.tPredmet.ReadOnly = True
        Me.tPredmet.Size = New System.Drawing.Size(141, 20)
        Me.tPredmet.TabIndex = 4
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(66, 132)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 13)
        Me.Label22.TabIndex = 1537
        Me.Label22.Text = "Zboží"
        '
        'CPredmet
        '
        Me.CPredmet.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CPredmet.DataSource = Me.MaloobchodPredmet2BindingSource
        Me.CPredmet.DisplayMember = "PredmetMal"
        Me.CPredmet.Enabled = False
        Me.CPredmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CPredmet.FormattingEnabled = True
        Me.CPredmet.Location = New System.Drawing.Point(107, 129)
        Me.CPredmet.Name = "CPredmet"
        Me.CPredmet.Size = New System.Drawing.Size(160, 21)
        Me.CPredmet.TabIndex = 1535
        Me.CPredmet.TabStop = False
        Me.CPredmet.ValueMember = "PredmetMal"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox3.Controls.Add(Me.tlNSDPH)
        Me.GroupBox3.Controls.Add(Me.tEan)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.tN2)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.tN1)
        Me.GroupBox3.Controls.Add(Me.tFaktura)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.tNakupDatum)
        Me.GroupBox3.Controls.Add(Me.tSkupina)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.CSkupina)
        Me.GroupBox3.Controls.Add(Me.tDodavatel)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox3.Controls.Add(Me.tPoznamka)
        Me.GroupBox3.Controls.Add(Me.tKs)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.tPredmet)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.CPredmet)
        Me.GroupBox3.Controls.Add(Me.CDodavatel)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Green
        Me.GroupBox3.Location = New System.Drawing.Point(22, 62)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(293, 296)
        Me.GroupBox3.TabIndex = 1540
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Nákup"
        '
        'tlNSDPH
        '
        Me.tlNSDPH.Location = New System.Drawing.Point(269, 260)
        Me.tlNSDPH.Name = "tlNSDPH"
        Me.tlNSDPH.Size = New System.Drawing.Size(17, 18)
        Me.tlNSDPH.TabIndex = 1544
        Me.tlNSDPH.UseVisualStyleBackColor = True
        '
        'tEan
        '
        Me.tEan.BackColor = System.Drawing.SystemColors.Control
        Me.tEan.Cursor = System.Windows.Forms.Cursors.Default
        Me.tEan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.tEan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tEan.Location = New System.Drawing.Point(107, 103)
        Me.tEan.Name = "tEan"
        Me.tEan.Size = New System.Drawing.Size(160, 20)
        Me.tEan.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(72, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 1543
        Me.Label5.Text = "EAN"
        '
        'tN2
        '
        Me.tN2.BackColor = System.Drawing.SystemColors.Window
        Me.tN2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Maloobchod2BindingSource, "NakupMalSDPH", True))
        Me.tN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tN2.Location = New System.Drawing.Point(107, 259)
        Me.tN2.Name = "tN2"
        Me.tN2.ReadOnly = True
        Me.tN2.Size = New System.Drawing.Size(160, 20)
        Me.tN2.TabIndex = 10
        Me.tN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(33, 262)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 1541
        Me.Label3.Text = "Za ks s DPH"
        '
        'tN1
        '
        Me.tN1.BackColor = System.Drawing.SystemColors.Window
        Me.tN1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Maloobchod2BindingSource, "NakupMalBezDPH", True))
        Me.tN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tN1.Location = New System.Drawing.Point(107, 233)
        Me.tN1.Name = "tN1"
        Me.tN1.ReadOnly = True
        Me.tN1.Size = New System.Drawing.Size(160, 20)
        Me.tN1.TabIndex = 9
        Me.tN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(21, 236)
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
        Me.Label26.Location = New System.Drawing.Point(18, 210)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(83, 13)
        Me.Label26.TabIndex = 1462
        Me.Label26.Text = "Naskladnit kusů"
        '
        'tKs
        '
        Me.tKs.BackColor = System.Drawing.SystemColors.Window
        Me.tKs.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Maloobchod2BindingSource, "KusuMal", True))
        Me.tKs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tKs.Location = New System.Drawing.Point(107, 207)
        Me.tKs.Name = "tKs"
        Me.tKs.ReadOnly = True
        Me.tKs.Size = New System.Drawing.Size(160, 20)
        Me.tKs.TabIndex = 8
        Me.tKs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox6.Controls.Add(Me.tP2)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.tlVymazatPolozku)
        Me.GroupBox6.Controls.Add(Me.tP3)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.tP1)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.tlNaskladnit)
        Me.GroupBox6.Controls.Add(Me.tlUlozMal)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Green
        Me.GroupBox6.Location = New System.Drawing.Point(22, 372)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(293, 148)
        Me.GroupBox6.TabIndex = 1541
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Prodej"
        '
        'tP2
        '
        Me.tP2.BackColor = System.Drawing.SystemColors.Window
        Me.tP2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Maloobchod2BindingSource, "ProdejMalDPH", True))
        Me.tP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tP2.Location = New System.Drawing.Point(109, 47)
        Me.tP2.Name = "tP2"
        Me.tP2.ReadOnly = True
        Me.tP2.Size = New System.Drawing.Size(160, 20)
        Me.tP2.TabIndex = 1525
        Me.tP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(42, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 1526
        Me.Label7.Text = "Za ks DPH"
        '
        'tlVymazatPolozku
        '
        Me.tlVymazatPolozku.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlVymazatPolozku.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlVymazatPolozku.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlVymazatPolozku.ForeColor = System.Drawing.Color.White
        Me.tlVymazatPolozku.Location = New System.Drawing.Point(109, 99)
        Me.tlVymazatPolozku.Name = "tlVymazatPolozku"
        Me.tlVymazatPolozku.Size = New System.Drawing.Size(60, 30)
        Me.tlVymazatPolozku.TabIndex = 15
        Me.tlVymazatPolozku.Text = "Zrušit"
        Me.tlVymazatPolozku.UseVisualStyleBackColor = False
        Me.tlVymazatPolozku.Visible = False
        '
        'tP3
        '
        Me.tP3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tP3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Maloobchod2BindingSource, "ProdejMalSPDH", True))
        Me.tP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tP3.Location = New System.Drawing.Point(109, 73)
        Me.tP3.Name = "tP3"
        Me.tP3.ReadOnly = True
        Me.tP3.Size = New System.Drawing.Size(160, 20)
        Me.tP3.TabIndex = 13
        Me.tP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(34, 76)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 13)
        Me.Label16.TabIndex = 1524
        Me.Label16.Text = "Za ks s DPH"
        '
        'tP1
        '
        Me.tP1.BackColor = System.Drawing.SystemColors.Window
        Me.tP1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Maloobchod2BindingSource, "ProdejMalBezDPH", True))
        Me.tP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tP1.Location = New System.Drawing.Point(109, 21)
        Me.tP1.Name = "tP1"
        Me.tP1.ReadOnly = True
        Me.tP1.Size = New System.Drawing.Size(160, 20)
        Me.tP1.TabIndex = 12
        Me.tP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(22, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 13)
        Me.Label18.TabIndex = 1520
        Me.Label18.Text = "Za ks bez DPH"
        '
        'tlNaskladnit
        '
        Me.tlNaskladnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlNaskladnit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlNaskladnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlNaskladnit.ForeColor = System.Drawing.Color.White
        Me.tlNaskladnit.Location = New System.Drawing.Point(197, 99)
        Me.tlNaskladnit.Name = "tlNaskladnit"
        Me.tlNaskladnit.Size = New System.Drawing.Size(72, 30)
        Me.tlNaskladnit.TabIndex = 14
        Me.tlNaskladnit.Text = "Naskladnit"
        Me.tlNaskladnit.UseVisualStyleBackColor = False
        Me.tlNaskladnit.Visible = False
        '
        'tlUlozMal
        '
        Me.tlUlozMal.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlUlozMal.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlUlozMal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlUlozMal.ForeColor = System.Drawing.Color.White
        Me.tlUlozMal.Location = New System.Drawing.Point(197, 99)
        Me.tlUlozMal.Name = "tlUlozMal"
        Me.tlUlozMal.Size = New System.Drawing.Size(72, 30)
        Me.tlUlozMal.TabIndex = 13
        Me.tlUlozMal.Text = "Uložit"
        Me.tlUlozMal.UseVisualStyleBackColor = False
        Me.tlUlozMal.Visible = False
        '
        'ChRabat
        '
        Me.ChRabat.AutoSize = True
        Me.ChRabat.Enabled = False
        Me.ChRabat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChRabat.Location = New System.Drawing.Point(129, 361)
        Me.ChRabat.Name = "ChRabat"
        Me.ChRabat.Size = New System.Drawing.Size(84, 17)
        Me.ChRabat.TabIndex = 11
        Me.ChRabat.Text = "Použít rabat"
        Me.ChRabat.UseVisualStyleBackColor = True
        '
        'MalDataGridView
        '
        Me.MalDataGridView.AllowUserToAddRows = False
        Me.MalDataGridView.AllowUserToDeleteRows = False
        Me.MalDataGridView.AutoGenerateColumns = False
        Me.MalDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.MalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDMalDataGridViewTextBoxColumn, Me.DatumNakupuMalDataGridViewTextBoxColumn, Me.PredmetMalDataGridViewTextBoxColumn, Me.KusuMalDataGridViewTextBoxColumn, Me.NakupMalSDPHcDataGridViewTextBoxColumn, Me.ProdejMalSDPHcDataGridViewTextBoxColumn})
        Me.MalDataGridView.DataSource = Me.Maloobchod2BindingSource
        Me.MalDataGridView.Enabled = False
        Me.MalDataGridView.Location = New System.Drawing.Point(340, 69)
        Me.MalDataGridView.Name = "MalDataGridView"
        Me.MalDataGridView.ReadOnly = True
        Me.MalDataGridView.RowHeadersWidth = 20
        Me.MalDataGridView.Size = New System.Drawing.Size(420, 289)
        Me.MalDataGridView.TabIndex = 1544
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
        Me.DatumNakupuMalDataGridViewTextBoxColumn.Width = 80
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
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.Width = 70
        '
        'ProdejMalSDPHcDataGridViewTextBoxColumn
        '
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalSDPHc"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.HeaderText = "Prodej s DPH"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.Name = "ProdejMalSDPHcDataGridViewTextBoxColumn"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.Width = 70
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.tKusuCel)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.CelkemVraceno)
        Me.GroupBox4.Controls.Add(Me.CelkemPujceno)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(500, 372)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(260, 148)
        Me.GroupBox4.TabIndex = 1545
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Celkem "
        '
        'tKusuCel
        '
        Me.tKusuCel.BackColor = System.Drawing.SystemColors.Control
        Me.tKusuCel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovySumBindingSource, "KusuMal7", True))
        Me.tKusuCel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tKusuCel.Location = New System.Drawing.Point(105, 95)
        Me.tKusuCel.Multiline = True
        Me.tKusuCel.Name = "tKusuCel"
        Me.tKusuCel.ReadOnly = True
        Me.tKusuCel.Size = New System.Drawing.Size(124, 20)
        Me.tKusuCel.TabIndex = 1469
        Me.tKusuCel.TabStop = False
        Me.tKusuCel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(80, 98)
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
        Me.CelkemVraceno.Location = New System.Drawing.Point(105, 69)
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
        Me.CelkemPujceno.Location = New System.Drawing.Point(105, 43)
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
        Me.Label39.Location = New System.Drawing.Point(26, 46)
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
        Me.Label36.Location = New System.Drawing.Point(28, 72)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(71, 13)
        Me.Label36.TabIndex = 1467
        Me.Label36.Text = "Prodej s DPH"
        '
        'MaloobchodDodavatele1BindingSource
        '
        Me.MaloobchodDodavatele1BindingSource.DataMember = "MaloobchodDodavatele1"
        Me.MaloobchodDodavatele1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodDodavatele1TableAdapter
        '
        Me.MaloobchodDodavatele1TableAdapter.ClearBeforeFill = True
        '
        'MaloobchodSkupinyIDBindingSource
        '
        Me.MaloobchodSkupinyIDBindingSource.DataMember = "MaloobchodSkupinyID"
        Me.MaloobchodSkupinyIDBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodSkupinyIDTableAdapter
        '
        Me.MaloobchodSkupinyIDTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodPredmet3BindingSource
        '
        Me.MaloobchodPredmet3BindingSource.DataMember = "MaloobchodPredmet3"
        Me.MaloobchodPredmet3BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodPredmet3TableAdapter
        '
        Me.MaloobchodPredmet3TableAdapter.ClearBeforeFill = True
        '
        'Maloobchod2TableAdapter
        '
        Me.Maloobchod2TableAdapter.ClearBeforeFill = True
        '
        'tKsC
        '
        Me.tKsC.BackColor = System.Drawing.SystemColors.Control
        Me.tKsC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovySumBindingSource, "KusuMal7", True))
        Me.tKsC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tKsC.Location = New System.Drawing.Point(353, 467)
        Me.tKsC.Multiline = True
        Me.tKsC.Name = "tKsC"
        Me.tKsC.ReadOnly = True
        Me.tKsC.Size = New System.Drawing.Size(124, 20)
        Me.tKsC.TabIndex = 1473
        Me.tKsC.TabStop = False
        Me.tKsC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tKsC.Visible = False
        '
        'tProdejC
        '
        Me.tProdejC.BackColor = System.Drawing.SystemColors.Control
        Me.tProdejC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovySumBindingSource, "ProdejMalSDPHc13", True))
        Me.tProdejC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tProdejC.Location = New System.Drawing.Point(353, 441)
        Me.tProdejC.Multiline = True
        Me.tProdejC.Name = "tProdejC"
        Me.tProdejC.ReadOnly = True
        Me.tProdejC.Size = New System.Drawing.Size(124, 20)
        Me.tProdejC.TabIndex = 1471
        Me.tProdejC.TabStop = False
        Me.tProdejC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tProdejC.Visible = False
        '
        'tNakupC
        '
        Me.tNakupC.BackColor = System.Drawing.SystemColors.Control
        Me.tNakupC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNovySumBindingSource, "NakupMalSDPHc6", True))
        Me.tNakupC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tNakupC.Location = New System.Drawing.Point(353, 415)
        Me.tNakupC.Multiline = True
        Me.tNakupC.Name = "tNakupC"
        Me.tNakupC.ReadOnly = True
        Me.tNakupC.Size = New System.Drawing.Size(124, 20)
        Me.tNakupC.TabIndex = 1472
        Me.tNakupC.TabStop = False
        Me.tNakupC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tNakupC.Visible = False
        '
        'MaloobchodNaskladnit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(784, 540)
        Me.Controls.Add(Me.tKsC)
        Me.Controls.Add(Me.ChRabat)
        Me.Controls.Add(Me.tProdejC)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.tNakupC)
        Me.Controls.Add(Me.MalDataGridView)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MaloobchodNaskladnit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Příjem zboží na sklad"
        CType(Me.Maloobchod2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodNovyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDPokladny1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDMal1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodPredmet2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodNovySumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodSkupinyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodDodavateleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.MalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.MaloobchodDodavatele1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodSkupinyIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodPredmet3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
