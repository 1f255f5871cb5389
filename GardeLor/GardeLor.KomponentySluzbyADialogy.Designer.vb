Partial Class HlavniOkno
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HlavniOkno))
        Me.tlProdatSluzbu.Location = New System.Drawing.Point(288, 146)
        Me.tlProdatSluzbu.Name = "tlProdatSluzbu"
        Me.tlProdatSluzbu.Size = New System.Drawing.Size(60, 26)
        Me.tlProdatSluzbu.TabIndex = 1284
        Me.tlProdatSluzbu.Text = "Prodat"
        Me.tlProdatSluzbu.UseVisualStyleBackColor = False
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToDeleteRows = False
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle61.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle61.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle61.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle61.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView5.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle61
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDSluzbyKosikDataGridViewTextBoxColumn, Me.NazevDataGridViewTextBoxColumn2, Me.PopisDataGridViewTextBoxColumn, Me.KusuDataGridViewTextBoxColumn, Me.CenaZaksDataGridViewTextBoxColumn1, Me.CenaCelkemDataGridViewTextBoxColumn})
        Me.DataGridView5.DataSource = Me.SluzbyKosikBindingSource
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle67.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle67.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle67.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle67.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle67.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView5.DefaultCellStyle = DataGridViewCellStyle67
        Me.DataGridView5.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView5.Location = New System.Drawing.Point(0, 42)
        Me.DataGridView5.Name = "DataGridView5"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle68.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle68.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle68.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle68.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle68.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView5.RowHeadersDefaultCellStyle = DataGridViewCellStyle68
        Me.DataGridView5.RowHeadersWidth = 20
        Me.DataGridView5.Size = New System.Drawing.Size(374, 207)
        Me.DataGridView5.TabIndex = 1262
        '
        'IDSluzbyKosikDataGridViewTextBoxColumn
        '
        Me.IDSluzbyKosikDataGridViewTextBoxColumn.DataPropertyName = "ID-SluzbyKosik"
        Me.IDSluzbyKosikDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDSluzbyKosikDataGridViewTextBoxColumn.Name = "IDSluzbyKosikDataGridViewTextBoxColumn"
        Me.IDSluzbyKosikDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDSluzbyKosikDataGridViewTextBoxColumn.Width = 30
        '
        'NazevDataGridViewTextBoxColumn2
        '
        Me.NazevDataGridViewTextBoxColumn2.DataPropertyName = "Nazev"
        Me.NazevDataGridViewTextBoxColumn2.HeaderText = "Služba"
        Me.NazevDataGridViewTextBoxColumn2.Name = "NazevDataGridViewTextBoxColumn2"
        Me.NazevDataGridViewTextBoxColumn2.Width = 65
        '
        'PopisDataGridViewTextBoxColumn
        '
        Me.PopisDataGridViewTextBoxColumn.DataPropertyName = "Popis"
        Me.PopisDataGridViewTextBoxColumn.HeaderText = "Popis"
        Me.PopisDataGridViewTextBoxColumn.Name = "PopisDataGridViewTextBoxColumn"
        Me.PopisDataGridViewTextBoxColumn.Width = 90
        '
        'KusuDataGridViewTextBoxColumn
        '
        Me.KusuDataGridViewTextBoxColumn.DataPropertyName = "Kusu"
        Me.KusuDataGridViewTextBoxColumn.HeaderText = "Ks"
        Me.KusuDataGridViewTextBoxColumn.Name = "KusuDataGridViewTextBoxColumn"
        Me.KusuDataGridViewTextBoxColumn.Width = 30
        '
        'CenaZaksDataGridViewTextBoxColumn1
        '
        Me.CenaZaksDataGridViewTextBoxColumn1.DataPropertyName = "CenaZaks"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle64.Format = "C0"
        DataGridViewCellStyle64.NullValue = Nothing
        Me.CenaZaksDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle64
        Me.CenaZaksDataGridViewTextBoxColumn1.HeaderText = "Kč/Ks"
        Me.CenaZaksDataGridViewTextBoxColumn1.Name = "CenaZaksDataGridViewTextBoxColumn1"
        Me.CenaZaksDataGridViewTextBoxColumn1.Width = 60
        '
        'CenaCelkemDataGridViewTextBoxColumn
        '
        Me.CenaCelkemDataGridViewTextBoxColumn.DataPropertyName = "CenaCelkem"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle65.Format = "C0"
        DataGridViewCellStyle65.NullValue = Nothing
        Me.CenaCelkemDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle65
        Me.CenaCelkemDataGridViewTextBoxColumn.HeaderText = "Celkem"
        Me.CenaCelkemDataGridViewTextBoxColumn.Name = "CenaCelkemDataGridViewTextBoxColumn"
        Me.CenaCelkemDataGridViewTextBoxColumn.Width = 60
        '
        'SluzbyKosikBindingSource
        '
        Me.SluzbyKosikBindingSource.DataMember = "SluzbyKosik"
        Me.SluzbyKosikBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.Control
        Me.Panel17.Controls.Add(Me.tlPridatDoKoseS)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(374, 42)
        Me.Panel17.TabIndex = 1265
        '
        'tlPridatDoKoseS
        '
        Me.tlPridatDoKoseS.BackColor = System.Drawing.SystemColors.Control
        Me.tlPridatDoKoseS.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlPridatDoKoseS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tlPridatDoKoseS.Location = New System.Drawing.Point(10, 8)
        Me.tlPridatDoKoseS.Name = "tlPridatDoKoseS"
        Me.tlPridatDoKoseS.Size = New System.Drawing.Size(100, 26)
        Me.tlPridatDoKoseS.TabIndex = 1275
        Me.tlPridatDoKoseS.Text = "Přidat do košíku"
        Me.tlPridatDoKoseS.UseVisualStyleBackColor = False
        '
        'SplitContainer5
        '
        Me.SplitContainer5.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.AutoScroll = True
        Me.SplitContainer5.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer5.Panel1.Controls.Add(Me.Button11)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.AutoScroll = True
        Me.SplitContainer5.Panel2Collapsed = True
        Me.SplitContainer5.Size = New System.Drawing.Size(776, 44)
        Me.SplitContainer5.SplitterDistance = 284
        Me.SplitContainer5.TabIndex = 1419
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button11.Location = New System.Drawing.Point(8, 7)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(100, 30)
        Me.Button11.TabIndex = 1268
        Me.Button11.Text = "Soupis prodeje"
        Me.Button11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Komise1BindingSource
        '
        Me.Komise1BindingSource.DataMember = "Komise1"
        Me.Komise1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'VaP1BindingSource
        '
        Me.VaP1BindingSource.DataMember = "VaP1"
        Me.VaP1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Zastavarna1BindingSource
        '
        Me.Zastavarna1BindingSource.DataMember = "Zastavarna1"
        Me.Zastavarna1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(700, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 13)
        Me.Label10.TabIndex = 1269
        Me.Label10.Text = "je na pokladně"
        '
        'tNaPokl1
        '
        Me.tNaPokl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tNaPokl1.BackColor = System.Drawing.SystemColors.Control
        Me.tNaPokl1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tNaPokl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tNaPokl1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tNaPokl1.Location = New System.Drawing.Point(600, 14)
        Me.tNaPokl1.Name = "tNaPokl1"
        Me.tNaPokl1.ReadOnly = True
        Me.tNaPokl1.Size = New System.Drawing.Size(100, 13)
        Me.tNaPokl1.TabIndex = 1258
        Me.tNaPokl1.TabStop = False
        Me.tNaPokl1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NastaveniBindingSource
        '
        Me.NastaveniBindingSource.DataMember = "Nastaveni"
        Me.NastaveniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 10)
        Me.Panel1.TabIndex = 3
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'PageSetupDialog4
        '
        Me.PageSetupDialog4.Document = Me.PrintDocument4
        '
        'PrintPreviewDialog4
        '
        Me.PrintPreviewDialog4.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog4.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog4.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog4.Document = Me.PrintDocument4
        Me.PrintPreviewDialog4.Enabled = True
        Me.PrintPreviewDialog4.Icon = CType(resources.GetObject("PrintPreviewDialog4.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog4.Name = "PrintPreviewDialog4"
        Me.PrintPreviewDialog4.Visible = False
        '
        'PageDialogVaP1
        '
        Me.PageDialogVaP1.Document = Me.PrintVaP1
        '
        'PreviewVaP1
        '
        Me.PreviewVaP1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PreviewVaP1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PreviewVaP1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PreviewVaP1.Document = Me.PrintVaP1
        Me.PreviewVaP1.Enabled = True
        Me.PreviewVaP1.Icon = CType(resources.GetObject("PreviewVaP1.Icon"), System.Drawing.Icon)
        Me.PreviewVaP1.Name = "PrintPreviewDialog4"
        Me.PreviewVaP1.Visible = False
        '
        'PageDialogKomise1
        '
        Me.PageDialogKomise1.Document = Me.PrintKomise1
        '
        'PreviewKomise1
        '
        Me.PreviewKomise1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PreviewKomise1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PreviewKomise1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PreviewKomise1.Document = Me.PrintKomise1
        Me.PreviewKomise1.Enabled = True
        Me.PreviewKomise1.Icon = CType(resources.GetObject("PreviewKomise1.Icon"), System.Drawing.Icon)
        Me.PreviewKomise1.Name = "PrintPreviewDialog4"
        Me.PreviewKomise1.Visible = False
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
        Me.PrintPreviewDialog2.Name = "PrintPreviewDialog2"
        Me.PrintPreviewDialog2.Visible = False
        '
        'PrintDialog2
        '
        Me.PrintDialog2.Document = Me.PrintDocument2
        '
        'OpravneniTableAdapter
        '
        Me.OpravneniTableAdapter.ClearBeforeFill = True
        '
        'NastaveniTableAdapter
        '
        Me.NastaveniTableAdapter.ClearBeforeFill = True
        '
        'InfoFyTableAdapter
        '
        Me.InfoFyTableAdapter.ClearBeforeFill = True
        '
        'SkupinyTableAdapter
        '
        Me.SkupinyTableAdapter.ClearBeforeFill = True
        '
        'Maloobchod1TableAdapter
        '
        Me.Maloobchod1TableAdapter.ClearBeforeFill = True
        '
        'MaloobchodKosikTableAdapter
        '
        Me.MaloobchodKosikTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodSkupinyTableAdapter
        '
        Me.MaloobchodSkupinyTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodPredmetTableAdapter
        '
        Me.MaloobchodPredmetTableAdapter.ClearBeforeFill = True
        '
        'PokladnaTableAdapter
        '
        Me.PokladnaTableAdapter.ClearBeforeFill = True
        '
        'ZastavarnaPropadTableAdapter
        '
        Me.ZastavarnaPropadTableAdapter.ClearBeforeFill = True
        '
        'ZastavarnaPrevodVaPTableAdapter
        '
        Me.ZastavarnaPrevodVaPTableAdapter.ClearBeforeFill = True
        '
        'VaP2TableAdapter
        '
        Me.VaP2TableAdapter.ClearBeforeFill = True
        '
        'DochazkaTableAdapter
        '
        Me.DochazkaTableAdapter.ClearBeforeFill = True
        '
        'SluzbySoupisTableAdapter
        '
        Me.SluzbySoupisTableAdapter.ClearBeforeFill = True
        '
        'SluzbyKosikTableAdapter
        '
        Me.SluzbyKosikTableAdapter.ClearBeforeFill = True
        '
        'Sluzby1TableAdapter
        '
        Me.Sluzby1TableAdapter.ClearBeforeFill = True
        '
        'Pokladna1TableAdapter
        '
        Me.Pokladna1TableAdapter.ClearBeforeFill = True
        '
        'PrehratDatabaziTableAdapter
        '
        Me.PrehratDatabaziTableAdapter.ClearBeforeFill = True
        '
        'VaP2BindingSource
        '
        Me.VaP2BindingSource.DataMember = "VaP2"
        Me.VaP2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Maloobchod1BindingSource
        '
        Me.Maloobchod1BindingSource.DataMember = "Maloobchod1"
        Me.Maloobchod1BindingSource.DataSource = Me._MyDatabase_1DataSet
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
        'InfoFyBindingSource
        '
        Me.InfoFyBindingSource.DataMember = "InfoFy"
        Me.InfoFyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodPredmetBindingSource
        '
        Me.MaloobchodPredmetBindingSource.DataMember = "MaloobchodPredmet"
        Me.MaloobchodPredmetBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'IDMal1BindingSource
        '
        Me.IDMal1BindingSource.DataMember = "IDMal1"
        Me.IDMal1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'IDPokladny1BindingSource
        '
        Me.IDPokladny1BindingSource.DataMember = "IDPokladny1"
        Me.IDPokladny1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Maloobchod1SumBindingSource
        '
        Me.Maloobchod1SumBindingSource.DataMember = "Maloobchod1Sum"
        Me.Maloobchod1SumBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'PokladnaBindingSource
        '
        Me.PokladnaBindingSource.DataMember = "Pokladna"
        Me.PokladnaBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavarnaPropadBindingSource
        '
        Me.ZastavarnaPropadBindingSource.DataMember = "ZastavarnaPropad"
        Me.ZastavarnaPropadBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavarnaPrevodVaPBindingSource
        '
        Me.ZastavarnaPrevodVaPBindingSource.DataMember = "ZastavarnaPrevodVaP"
        Me.ZastavarnaPrevodVaPBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'IDVaP1BindingSource
        '
        Me.IDVaP1BindingSource.DataMember = "IDVaP1"
        Me.IDVaP1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'DochazkaBindingSource
        '
        Me.DochazkaBindingSource.DataMember = "Dochazka"
        Me.DochazkaBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Sluzby1BindingSource
        '
        Me.Sluzby1BindingSource.DataMember = "Sluzby1"
        Me.Sluzby1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Pokladna1BindingSource
        '
        Me.Pokladna1BindingSource.DataMember = "Pokladna1"
        Me.Pokladna1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'PrehratDatabaziBindingSource
        '
        Me.PrehratDatabaziBindingSource.DataMember = "PrehratDatabazi"
        Me.PrehratDatabaziBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavarnaTableAdapter
        '
        Me.ZastavarnaTableAdapter.ClearBeforeFill = True
        '
        'Zastavarna1TableAdapter1
        '
        Me.Zastavarna1TableAdapter1.ClearBeforeFill = True
        '
        'VaPTableAdapter
        '
        Me.VaPTableAdapter.ClearBeforeFill = True
        '
        'VaP1TableAdapter
        '
        Me.VaP1TableAdapter.ClearBeforeFill = True
        '
        'KomiseTableAdapter
        '
        Me.KomiseTableAdapter.ClearBeforeFill = True
        '
        'Komise1TableAdapter
        '
        Me.Komise1TableAdapter.ClearBeforeFill = True
        '
        'MaloobchodTableAdapter
        '
        Me.MaloobchodTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodKosik1TableAdapter
        '
        Me.MaloobchodKosik1TableAdapter.ClearBeforeFill = True
        '
        'IDMal1TableAdapter
        '
        Me.IDMal1TableAdapter.ClearBeforeFill = True
        '
        'IDPokladny1TableAdapter
        '
        Me.IDPokladny1TableAdapter.ClearBeforeFill = True
        '
        'Maloobchod1SumTableAdapter
        '
        Me.Maloobchod1SumTableAdapter.ClearBeforeFill = True
        '
        'IDVaP1TableAdapter
        '
        Me.IDVaP1TableAdapter.ClearBeforeFill = True
        '
        'SluzbySoupis1TableAdapter
        '
        Me.SluzbySoupis1TableAdapter.ClearBeforeFill = True
        '
        'SluzbyKosik1TableAdapter
        '
        Me.SluzbyKosik1TableAdapter.ClearBeforeFill = True
        '
        'PrehratDatabazi1TableAdapter
        '
        Me.PrehratDatabazi1TableAdapter.ClearBeforeFill = True
        '
        'PrehratDatabazi1BindingSource
        '
        Me.PrehratDatabazi1BindingSource.DataMember = "PrehratDatabazi1"
        Me.PrehratDatabazi1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Timer3
        '
        Me.Timer3.Interval = 300
        '
        'Timer6
        '
        Me.Timer6.Interval = 300
        '
        'TimerEET
        '
        Me.TimerEET.Interval = 3600000
        '
        'GardeLor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 541)
        Me.Controls.Add(Me.tNaPokl1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TabForm)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "GardeLor"
        Me.Text = "Zastavárna GardeLor "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabForm.ResumeLayout(False)
        Me.TabZas.ResumeLayout(False)
        CType(Me.Zastavarna1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.OpravneniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SkupinyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.TabVaP.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VaPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabK.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomiseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabNMal.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.MaloobchodKosik1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodKosikBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.MaloobchodSkupinyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        Me.TabSluzby1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SluzbySoupisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.SluzbySoupis1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.SluzbyKosik1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SluzbyKosikBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.ResumeLayout(False)
        CType(Me.Komise1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VaP1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zastavarna1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VaP2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maloobchod1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodPredmetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDMal1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDPokladny1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maloobchod1SumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaPropadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaPrevodVaPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDVaP1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DochazkaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sluzby1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pokladna1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrehratDatabaziBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrehratDatabazi1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
