Partial Class AktualizaceDatabaze
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.PrehratDatabaziBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager()
        Me.InfoFyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter()
        Me.NastaveniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter()
        Me.OpravneniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.OpravneniTableAdapter()
        Me.SkupinyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.SkupinyTableAdapter()
        Me.Adresar1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Adresar1TableAdapter()
        Me.VaPImportTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.VaPImportTableAdapter()
        Me.KomiseImportTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.KomiseImportTableAdapter()
        Me.MaloobchodImportTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodImportTableAdapter()
        Me.PokladnaImportTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaImportTableAdapter()
        Me.DochazkaImportTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.DochazkaImportTableAdapter()
        Me.ZastavarnaImportTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaImportTableAdapter()
        Me.DnuZastavyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.DnuZastavyTableAdapter()
        Me.DochazkaTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.DochazkaTableAdapter()
        Me.HodnoceniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.HodnoceniTableAdapter()
        Me.MaloobchodDodavateleTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodDodavateleTableAdapter()
        Me.MaloobchodSkupinyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkupinyTableAdapter()
        Me.InfoFyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NastaveniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpravneniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SkupinyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Adresar1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VaPImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KomiseImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PokladnaImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DochazkaImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DnuZastavyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DochazkaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HodnoceniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodDodavateleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodSkupinyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PokladnaPoznamkyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PokladnaPoznamkyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaPoznamkyTableAdapter()
        Me.Sluzby1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sluzby1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Sluzby1TableAdapter()
        Me.SluzbySoupis3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SluzbySoupis3TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.SluzbySoupis3TableAdapter()
        Me.PrehratDatabaziTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PrehratDatabaziTableAdapter()
        Me.PrehratDatabazi1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrehratDatabazi1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PrehratDatabazi1TableAdapter()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PrehratDatabaziBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpravneniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SkupinyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Adresar1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VaPImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomiseImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PokladnaImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DochazkaImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DnuZastavyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DochazkaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HodnoceniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodDodavateleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodSkupinyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PokladnaPoznamkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sluzby1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SluzbySoupis3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrehratDatabazi1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 131)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(627, 19)
        Me.ProgressBar1.Step = 5
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 1298
        '
        'PrehratDatabaziBindingSource
        '
        Me.PrehratDatabaziBindingSource.DataMember = "PrehratDatabazi"
        Me.PrehratDatabaziBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.VaPImportTableAdapter = Nothing
        Me.TableAdapterManager.Zastavarna2TableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaImportTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPrevodVaPTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPropadTableAdapter = Nothing
        '
        'InfoFyTableAdapter
        '
        Me.InfoFyTableAdapter.ClearBeforeFill = True
        '
        'NastaveniTableAdapter
        '
        Me.NastaveniTableAdapter.ClearBeforeFill = True
        '
        'OpravneniTableAdapter
        '
        Me.OpravneniTableAdapter.ClearBeforeFill = True
        '
        'SkupinyTableAdapter
        '
        Me.SkupinyTableAdapter.ClearBeforeFill = True
        '
        'Adresar1TableAdapter
        '
        Me.Adresar1TableAdapter.ClearBeforeFill = True
        '
        'VaPImportTableAdapter
        '
        Me.VaPImportTableAdapter.ClearBeforeFill = True
        '
        'KomiseImportTableAdapter
        '
        Me.KomiseImportTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodImportTableAdapter
        '
        Me.MaloobchodImportTableAdapter.ClearBeforeFill = True
        '
        'PokladnaImportTableAdapter
        '
        Me.PokladnaImportTableAdapter.ClearBeforeFill = True
        '
        'DochazkaImportTableAdapter
        '
        Me.DochazkaImportTableAdapter.ClearBeforeFill = True
        '
        'ZastavarnaImportTableAdapter
        '
        Me.ZastavarnaImportTableAdapter.ClearBeforeFill = True
        '
        'DnuZastavyTableAdapter
        '
        Me.DnuZastavyTableAdapter.ClearBeforeFill = True
        '
        'DochazkaTableAdapter
        '
        Me.DochazkaTableAdapter.ClearBeforeFill = True
        '
        'HodnoceniTableAdapter
        '
        Me.HodnoceniTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodDodavateleTableAdapter
        '
        Me.MaloobchodDodavateleTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodSkupinyTableAdapter
        '
        Me.MaloobchodSkupinyTableAdapter.ClearBeforeFill = True
        '
        'InfoFyBindingSource
        '
        Me.InfoFyBindingSource.DataMember = "InfoFy"
        Me.InfoFyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'NastaveniBindingSource
        '
        Me.NastaveniBindingSource.DataMember = "Nastaveni"
        Me.NastaveniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'OpravneniBindingSource
        '
        Me.OpravneniBindingSource.DataMember = "Opravneni"
        Me.OpravneniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'SkupinyBindingSource
        '
        Me.SkupinyBindingSource.DataMember = "Skupiny"
        Me.SkupinyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Adresar1BindingSource
        '
        Me.Adresar1BindingSource.DataMember = "Adresar1"
        Me.Adresar1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'VaPImportBindingSource
        '
        Me.VaPImportBindingSource.DataMember = "VaPImport"
        Me.VaPImportBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'KomiseImportBindingSource
        '
        Me.KomiseImportBindingSource.DataMember = "KomiseImport"
        Me.KomiseImportBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodImportBindingSource
        '
        Me.MaloobchodImportBindingSource.DataMember = "MaloobchodImport"
        Me.MaloobchodImportBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'PokladnaImportBindingSource
        '
        Me.PokladnaImportBindingSource.DataMember = "PokladnaImport"
        Me.PokladnaImportBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'DochazkaImportBindingSource
        '
        Me.DochazkaImportBindingSource.DataMember = "DochazkaImport"
        Me.DochazkaImportBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavarnaImportBindingSource
        '
        Me.ZastavarnaImportBindingSource.DataMember = "ZastavarnaImport"
        Me.ZastavarnaImportBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'DnuZastavyBindingSource
        '
        Me.DnuZastavyBindingSource.DataMember = "DnuZastavy"
        Me.DnuZastavyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'DochazkaBindingSource
        '
        Me.DochazkaBindingSource.DataMember = "Dochazka"
        Me.DochazkaBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'HodnoceniBindingSource
        '
        Me.HodnoceniBindingSource.DataMember = "Hodnoceni"
        Me.HodnoceniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodDodavateleBindingSource
        '
        Me.MaloobchodDodavateleBindingSource.DataMember = "MaloobchodDodavatele"
        Me.MaloobchodDodavateleBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodSkupinyBindingSource
        '
        Me.MaloobchodSkupinyBindingSource.DataMember = "MaloobchodSkupiny"
        Me.MaloobchodSkupinyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'PokladnaPoznamkyBindingSource
        '
        Me.PokladnaPoznamkyBindingSource.DataMember = "PokladnaPoznamky"
        Me.PokladnaPoznamkyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'PokladnaPoznamkyTableAdapter
        '
        Me.PokladnaPoznamkyTableAdapter.ClearBeforeFill = True
        '
        'Sluzby1BindingSource
        '
        Me.Sluzby1BindingSource.DataMember = "Sluzby1"
        Me.Sluzby1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Sluzby1TableAdapter
        '
        Me.Sluzby1TableAdapter.ClearBeforeFill = True
        '
        'SluzbySoupis3BindingSource
        '
        Me.SluzbySoupis3BindingSource.DataMember = "SluzbySoupis3"
        Me.SluzbySoupis3BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'SluzbySoupis3TableAdapter
        '
        Me.SluzbySoupis3TableAdapter.ClearBeforeFill = True
        '
        'PrehratDatabaziTableAdapter
        '
        Me.PrehratDatabaziTableAdapter.ClearBeforeFill = True
        '
        'PrehratDatabazi1BindingSource
        '
        Me.PrehratDatabazi1BindingSource.DataMember = "PrehratDatabazi1"
        Me.PrehratDatabazi1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'PrehratDatabazi1TableAdapter
        '
        Me.PrehratDatabazi1TableAdapter.ClearBeforeFill = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(36, 53)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox1.TabIndex = 1299
        Me.CheckBox1.Text = "Nastavení"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(36, 76)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(63, 17)
        Me.CheckBox2.TabIndex = 1300
        Me.CheckBox2.Text = "Adresář"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(36, 99)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox3.TabIndex = 1301
        Me.CheckBox3.Text = "Docházka"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(148, 53)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox4.TabIndex = 1302
        Me.CheckBox4.Text = "Komise"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(148, 76)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(85, 17)
        Me.CheckBox5.TabIndex = 1303
        Me.CheckBox5.Text = "Maloobchod"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(148, 99)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(71, 17)
        Me.CheckBox6.TabIndex = 1304
        Me.CheckBox6.Text = "Pokladna"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(265, 53)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(57, 17)
        Me.CheckBox7.TabIndex = 1305
        Me.CheckBox7.Text = "Služby"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(265, 76)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(97, 17)
        Me.CheckBox8.TabIndex = 1306
        Me.CheckBox8.Text = "Výkup a prodej"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(265, 99)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox9.TabIndex = 1307
        Me.CheckBox9.Text = "Zastavárna"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(274, 20)
        Me.Label1.TabIndex = 1308
        Me.Label1.Text = "Převod na novou verzi databáze. "
        '
        'AktualizaceDatabaze
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(654, 162)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.MaximumSize = New System.Drawing.Size(670, 200)
        Me.MinimumSize = New System.Drawing.Size(670, 200)
        Me.Name = "AktualizaceDatabaze"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Převod nové verze databáze "
        CType(Me.PrehratDatabaziBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpravneniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SkupinyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Adresar1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VaPImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomiseImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PokladnaImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DochazkaImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnuZastavyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DochazkaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HodnoceniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodDodavateleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodSkupinyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PokladnaPoznamkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sluzby1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SluzbySoupis3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrehratDatabazi1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents _MyDatabase_1DataSet As GardeLor._MyDatabase_1DataSet
    Friend WithEvents TableAdapterManager As GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents InfoFyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InfoFyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter
    Friend WithEvents NastaveniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NastaveniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter
    Friend WithEvents OpravneniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OpravneniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.OpravneniTableAdapter
    Friend WithEvents SkupinyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SkupinyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.SkupinyTableAdapter
    Friend WithEvents Adresar1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Adresar1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.Adresar1TableAdapter
End Class
