<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Opravy
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.AdresarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet
        Me.PokladnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdresarTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.AdresarTableAdapter
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
        Me.PokladnaTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaTableAdapter
        Me.OpravneniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpravneniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.OpravneniTableAdapter
        Me.Komise2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VaP2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Zastavarna2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Zastavarna2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Zastavarna2TableAdapter
        Me.VaP2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.VaP2TableAdapter
        Me.Komise2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Komise2TableAdapter
        Me.tKomise = New System.Windows.Forms.TabPage
        Me.Komise2DataGridView = New System.Windows.Forms.DataGridView
        Me.IDKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PredmetKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SmlouvaKomise = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DokladKomise = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumKomise = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumProdejeKomise = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumVyplaceniKomise = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StavKomise = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NakupKomise = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RabatKomise = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProdejKomise = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DoporucenyKomise = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Účtoval = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tlUlozKomise = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.tCisloDoklKom = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.tlOkKomise = New System.Windows.Forms.Button
        Me.tCisloSmlKom = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tVaP = New System.Windows.Forms.TabPage
        Me.VaP2DataGridView = New System.Windows.Forms.DataGridView
        Me.tlUlozVaP = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.tlOkVaP = New System.Windows.Forms.Button
        Me.tCisloDokladuVaP = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tCisloSmlVaP = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tZas = New System.Windows.Forms.TabPage
        Me.tlUlozit = New System.Windows.Forms.Button
        Me.Zastavarna2DataGridView = New System.Windows.Forms.DataGridView
        Me.IDZastavarnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumZastavyZastavarna = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SmlouvaZastavarna = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PredmetZastavarnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StavZastavarna = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProdlouzeniZastavarna = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZastavenoZaZastavarna = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PoplatekZastavarna = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VracenoZastavarna = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProdejZastavarna = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UctovalZastavrna = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumProdlouzeni = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.tlOk = New System.Windows.Forms.Button
        Me.tCisloS = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.NastaveniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NastaveniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter
        Me.IDVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SmlouvaVaP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PredmetVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DokladVaP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumVykupuVaP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumProdejeVaP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StavVaP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NakupVaP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RabatVaP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProdejVaP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DoporucenyVaP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UctovalVaP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumReklamaceVaP = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.AdresarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpravneniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Komise2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VaP2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zastavarna2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tKomise.SuspendLayout()
        CType(Me.Komise2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.tVaP.SuspendLayout()
        CType(Me.VaP2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.tZas.SuspendLayout()
        CType(Me.Zastavarna2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AdresarBindingSource
        '
        Me.AdresarBindingSource.DataMember = "Adresar"
        Me.AdresarBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PokladnaBindingSource
        '
        Me.PokladnaBindingSource.DataMember = "Pokladna"
        Me.PokladnaBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'AdresarTableAdapter
        '
        Me.AdresarTableAdapter.ClearBeforeFill = True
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
        'PokladnaTableAdapter
        '
        Me.PokladnaTableAdapter.ClearBeforeFill = True
        '
        'OpravneniBindingSource
        '
        Me.OpravneniBindingSource.DataMember = "Opravneni"
        Me.OpravneniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'OpravneniTableAdapter
        '
        Me.OpravneniTableAdapter.ClearBeforeFill = True
        '
        'Komise2BindingSource
        '
        Me.Komise2BindingSource.DataMember = "Komise2"
        Me.Komise2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'VaP2BindingSource
        '
        Me.VaP2BindingSource.DataMember = "VaP2"
        Me.VaP2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Zastavarna2BindingSource
        '
        Me.Zastavarna2BindingSource.DataMember = "Zastavarna2"
        Me.Zastavarna2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Zastavarna2TableAdapter
        '
        Me.Zastavarna2TableAdapter.ClearBeforeFill = True
        '
        'VaP2TableAdapter
        '
        Me.VaP2TableAdapter.ClearBeforeFill = True
        '
        'Komise2TableAdapter
        '
        Me.Komise2TableAdapter.ClearBeforeFill = True
        '
        'tKomise
        '
        Me.tKomise.BackColor = System.Drawing.SystemColors.Control
        Me.tKomise.Controls.Add(Me.Komise2DataGridView)
        Me.tKomise.Controls.Add(Me.tlUlozKomise)
        Me.tKomise.Controls.Add(Me.GroupBox3)
        Me.tKomise.Location = New System.Drawing.Point(4, 22)
        Me.tKomise.Name = "tKomise"
        Me.tKomise.Size = New System.Drawing.Size(776, 319)
        Me.tKomise.TabIndex = 3
        Me.tKomise.Text = "Komise"
        '
        'Komise2DataGridView
        '
        Me.Komise2DataGridView.AllowUserToAddRows = False
        Me.Komise2DataGridView.AllowUserToDeleteRows = False
        Me.Komise2DataGridView.AutoGenerateColumns = False
        Me.Komise2DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Komise2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Komise2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDKomiseDataGridViewTextBoxColumn, Me.PredmetKomiseDataGridViewTextBoxColumn, Me.SmlouvaKomise, Me.DokladKomise, Me.DatumKomise, Me.DatumProdejeKomise, Me.DatumVyplaceniKomise, Me.StavKomise, Me.NakupKomise, Me.RabatKomise, Me.ProdejKomise, Me.DoporucenyKomise, Me.Účtoval})
        Me.Komise2DataGridView.DataSource = Me.Komise2BindingSource
        Me.Komise2DataGridView.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Komise2DataGridView.Location = New System.Drawing.Point(0, 119)
        Me.Komise2DataGridView.Name = "Komise2DataGridView"
        Me.Komise2DataGridView.RowHeadersWidth = 20
        Me.Komise2DataGridView.Size = New System.Drawing.Size(776, 200)
        Me.Komise2DataGridView.TabIndex = 1516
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
        Me.PredmetKomiseDataGridViewTextBoxColumn.Width = 70
        '
        'SmlouvaKomise
        '
        Me.SmlouvaKomise.DataPropertyName = "SmlouvaKomise"
        Me.SmlouvaKomise.HeaderText = "Smlouva"
        Me.SmlouvaKomise.Name = "SmlouvaKomise"
        Me.SmlouvaKomise.ReadOnly = True
        Me.SmlouvaKomise.Width = 70
        '
        'DokladKomise
        '
        Me.DokladKomise.DataPropertyName = "DokladKomise"
        Me.DokladKomise.HeaderText = "Doklad"
        Me.DokladKomise.Name = "DokladKomise"
        Me.DokladKomise.ReadOnly = True
        Me.DokladKomise.Width = 70
        '
        'DatumKomise
        '
        Me.DatumKomise.DataPropertyName = "DatumKomise"
        Me.DatumKomise.HeaderText = "Datum"
        Me.DatumKomise.Name = "DatumKomise"
        Me.DatumKomise.ReadOnly = True
        Me.DatumKomise.Width = 70
        '
        'DatumProdejeKomise
        '
        Me.DatumProdejeKomise.DataPropertyName = "DatumProdejeKomise"
        Me.DatumProdejeKomise.HeaderText = "Prodej"
        Me.DatumProdejeKomise.Name = "DatumProdejeKomise"
        Me.DatumProdejeKomise.ReadOnly = True
        Me.DatumProdejeKomise.Width = 70
        '
        'DatumVyplaceniKomise
        '
        Me.DatumVyplaceniKomise.DataPropertyName = "DatumVyplaceniKomise"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DatumVyplaceniKomise.DefaultCellStyle = DataGridViewCellStyle1
        Me.DatumVyplaceniKomise.HeaderText = "Vyplacení"
        Me.DatumVyplaceniKomise.Name = "DatumVyplaceniKomise"
        Me.DatumVyplaceniKomise.Width = 70
        '
        'StavKomise
        '
        Me.StavKomise.DataPropertyName = "StavKomise"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StavKomise.DefaultCellStyle = DataGridViewCellStyle2
        Me.StavKomise.HeaderText = "Stav"
        Me.StavKomise.Name = "StavKomise"
        Me.StavKomise.Width = 70
        '
        'NakupKomise
        '
        Me.NakupKomise.DataPropertyName = "NakupKomise"
        Me.NakupKomise.HeaderText = "Nákup"
        Me.NakupKomise.Name = "NakupKomise"
        Me.NakupKomise.ReadOnly = True
        Me.NakupKomise.Width = 70
        '
        'RabatKomise
        '
        Me.RabatKomise.DataPropertyName = "RabatKomise"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RabatKomise.DefaultCellStyle = DataGridViewCellStyle3
        Me.RabatKomise.HeaderText = "Rabat"
        Me.RabatKomise.Name = "RabatKomise"
        Me.RabatKomise.Width = 70
        '
        'ProdejKomise
        '
        Me.ProdejKomise.DataPropertyName = "ProdejKomise"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ProdejKomise.DefaultCellStyle = DataGridViewCellStyle4
        Me.ProdejKomise.HeaderText = "Prodej"
        Me.ProdejKomise.Name = "ProdejKomise"
        Me.ProdejKomise.Width = 70
        '
        'DoporucenyKomise
        '
        Me.DoporucenyKomise.DataPropertyName = "DoporucenyKomise"
        Me.DoporucenyKomise.HeaderText = "Doporučený"
        Me.DoporucenyKomise.Name = "DoporucenyKomise"
        Me.DoporucenyKomise.ReadOnly = True
        Me.DoporucenyKomise.Width = 70
        '
        'Účtoval
        '
        Me.Účtoval.DataPropertyName = "UctovalKomise"
        Me.Účtoval.HeaderText = "Účtoval"
        Me.Účtoval.Name = "Účtoval"
        Me.Účtoval.ReadOnly = True
        Me.Účtoval.Width = 70
        '
        'tlUlozKomise
        '
        Me.tlUlozKomise.AutoSize = True
        Me.tlUlozKomise.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlUlozKomise.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlUlozKomise.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlUlozKomise.ForeColor = System.Drawing.Color.White
        Me.tlUlozKomise.Location = New System.Drawing.Point(638, 56)
        Me.tlUlozKomise.Name = "tlUlozKomise"
        Me.tlUlozKomise.Size = New System.Drawing.Size(126, 46)
        Me.tlUlozKomise.TabIndex = 1477
        Me.tlUlozKomise.Text = "Uložit"
        Me.tlUlozKomise.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.tCisloDoklKom)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.tlOkKomise)
        Me.GroupBox3.Controls.Add(Me.tCisloSmlKom)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox3.Location = New System.Drawing.Point(14, 14)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(405, 90)
        Me.GroupBox3.TabIndex = 1476
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Vyhledávání v komisi"
        '
        'tCisloDoklKom
        '
        Me.tCisloDoklKom.BackColor = System.Drawing.Color.White
        Me.tCisloDoklKom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCisloDoklKom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tCisloDoklKom.Location = New System.Drawing.Point(281, 27)
        Me.tCisloDoklKom.Name = "tCisloDoklKom"
        Me.tCisloDoklKom.Size = New System.Drawing.Size(110, 20)
        Me.tCisloDoklKom.TabIndex = 1422
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(203, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 1423
        Me.Label5.Text = "Číslo dokladu"
        '
        'tlOkKomise
        '
        Me.tlOkKomise.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlOkKomise.BackColor = System.Drawing.SystemColors.Control
        Me.tlOkKomise.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlOkKomise.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlOkKomise.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tlOkKomise.Location = New System.Drawing.Point(342, 53)
        Me.tlOkKomise.Name = "tlOkKomise"
        Me.tlOkKomise.Size = New System.Drawing.Size(50, 26)
        Me.tlOkKomise.TabIndex = 1276
        Me.tlOkKomise.Text = "OK"
        Me.tlOkKomise.UseVisualStyleBackColor = False
        '
        'tCisloSmlKom
        '
        Me.tCisloSmlKom.BackColor = System.Drawing.Color.White
        Me.tCisloSmlKom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCisloSmlKom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tCisloSmlKom.Location = New System.Drawing.Point(87, 27)
        Me.tCisloSmlKom.Name = "tCisloSmlKom"
        Me.tCisloSmlKom.Size = New System.Drawing.Size(110, 20)
        Me.tCisloSmlKom.TabIndex = 1278
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(9, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 1419
        Me.Label3.Text = "Číslo smlouvy"
        '
        'tVaP
        '
        Me.tVaP.BackColor = System.Drawing.SystemColors.Control
        Me.tVaP.Controls.Add(Me.VaP2DataGridView)
        Me.tVaP.Controls.Add(Me.tlUlozVaP)
        Me.tVaP.Controls.Add(Me.GroupBox1)
        Me.tVaP.Location = New System.Drawing.Point(4, 22)
        Me.tVaP.Name = "tVaP"
        Me.tVaP.Size = New System.Drawing.Size(776, 318)
        Me.tVaP.TabIndex = 2
        Me.tVaP.Text = "Výkup a prodej"
        '
        'VaP2DataGridView
        '
        Me.VaP2DataGridView.AllowUserToAddRows = False
        Me.VaP2DataGridView.AllowUserToDeleteRows = False
        Me.VaP2DataGridView.AutoGenerateColumns = False
        Me.VaP2DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.VaP2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VaP2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDVaPDataGridViewTextBoxColumn, Me.SmlouvaVaP, Me.PredmetVaPDataGridViewTextBoxColumn, Me.DokladVaP, Me.DatumVykupuVaP, Me.DatumProdejeVaP, Me.StavVaP, Me.NakupVaP, Me.RabatVaP, Me.ProdejVaP, Me.DoporucenyVaP, Me.UctovalVaP, Me.DatumReklamaceVaP})
        Me.VaP2DataGridView.DataSource = Me.VaP2BindingSource
        Me.VaP2DataGridView.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.VaP2DataGridView.Location = New System.Drawing.Point(0, 118)
        Me.VaP2DataGridView.Name = "VaP2DataGridView"
        Me.VaP2DataGridView.RowHeadersWidth = 20
        Me.VaP2DataGridView.Size = New System.Drawing.Size(776, 200)
        Me.VaP2DataGridView.TabIndex = 1500
        '
        'tlUlozVaP
        '
        Me.tlUlozVaP.AutoSize = True
        Me.tlUlozVaP.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlUlozVaP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlUlozVaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlUlozVaP.ForeColor = System.Drawing.Color.White
        Me.tlUlozVaP.Location = New System.Drawing.Point(637, 59)
        Me.tlUlozVaP.Name = "tlUlozVaP"
        Me.tlUlozVaP.Size = New System.Drawing.Size(126, 46)
        Me.tlUlozVaP.TabIndex = 1477
        Me.tlUlozVaP.Text = "Uložit"
        Me.tlUlozVaP.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.tlOkVaP)
        Me.GroupBox1.Controls.Add(Me.tCisloDokladuVaP)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.tCisloSmlVaP)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox1.Location = New System.Drawing.Point(14, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(403, 90)
        Me.GroupBox1.TabIndex = 1476
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vyhledávání ve V a P"
        '
        'tlOkVaP
        '
        Me.tlOkVaP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlOkVaP.BackColor = System.Drawing.SystemColors.Control
        Me.tlOkVaP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlOkVaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlOkVaP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tlOkVaP.Location = New System.Drawing.Point(341, 53)
        Me.tlOkVaP.Name = "tlOkVaP"
        Me.tlOkVaP.Size = New System.Drawing.Size(50, 26)
        Me.tlOkVaP.TabIndex = 1276
        Me.tlOkVaP.Text = "OK"
        Me.tlOkVaP.UseVisualStyleBackColor = False
        '
        'tCisloDokladuVaP
        '
        Me.tCisloDokladuVaP.BackColor = System.Drawing.Color.White
        Me.tCisloDokladuVaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCisloDokladuVaP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tCisloDokladuVaP.Location = New System.Drawing.Point(281, 27)
        Me.tCisloDokladuVaP.Name = "tCisloDokladuVaP"
        Me.tCisloDokladuVaP.Size = New System.Drawing.Size(110, 20)
        Me.tCisloDokladuVaP.TabIndex = 1420
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(203, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 1421
        Me.Label2.Text = "Číslo dokladu"
        '
        'tCisloSmlVaP
        '
        Me.tCisloSmlVaP.BackColor = System.Drawing.Color.White
        Me.tCisloSmlVaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCisloSmlVaP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tCisloSmlVaP.Location = New System.Drawing.Point(87, 27)
        Me.tCisloSmlVaP.Name = "tCisloSmlVaP"
        Me.tCisloSmlVaP.Size = New System.Drawing.Size(110, 20)
        Me.tCisloSmlVaP.TabIndex = 1278
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 1419
        Me.Label1.Text = "Číslo smlouvy"
        '
        'tZas
        '
        Me.tZas.BackColor = System.Drawing.SystemColors.Control
        Me.tZas.Controls.Add(Me.tlUlozit)
        Me.tZas.Controls.Add(Me.Zastavarna2DataGridView)
        Me.tZas.Controls.Add(Me.GroupBox2)
        Me.tZas.Location = New System.Drawing.Point(4, 22)
        Me.tZas.Name = "tZas"
        Me.tZas.Padding = New System.Windows.Forms.Padding(3)
        Me.tZas.Size = New System.Drawing.Size(776, 318)
        Me.tZas.TabIndex = 1
        Me.tZas.Text = "Zastavárna"
        '
        'tlUlozit
        '
        Me.tlUlozit.AutoSize = True
        Me.tlUlozit.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tlUlozit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlUlozit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlUlozit.ForeColor = System.Drawing.Color.White
        Me.tlUlozit.Location = New System.Drawing.Point(636, 56)
        Me.tlUlozit.Name = "tlUlozit"
        Me.tlUlozit.Size = New System.Drawing.Size(126, 46)
        Me.tlUlozit.TabIndex = 1475
        Me.tlUlozit.Text = "Uložit"
        Me.tlUlozit.UseVisualStyleBackColor = False
        '
        'Zastavarna2DataGridView
        '
        Me.Zastavarna2DataGridView.AllowUserToAddRows = False
        Me.Zastavarna2DataGridView.AllowUserToDeleteRows = False
        Me.Zastavarna2DataGridView.AutoGenerateColumns = False
        Me.Zastavarna2DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Zastavarna2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Zastavarna2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDZastavarnaDataGridViewTextBoxColumn, Me.DatumZastavyZastavarna, Me.Column1, Me.SmlouvaZastavarna, Me.PredmetZastavarnaDataGridViewTextBoxColumn, Me.StavZastavarna, Me.ProdlouzeniZastavarna, Me.ZastavenoZaZastavarna, Me.PoplatekZastavarna, Me.VracenoZastavarna, Me.ProdejZastavarna, Me.UctovalZastavrna, Me.DatumProdlouzeni})
        Me.Zastavarna2DataGridView.DataSource = Me.Zastavarna2BindingSource
        Me.Zastavarna2DataGridView.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Zastavarna2DataGridView.Location = New System.Drawing.Point(3, 115)
        Me.Zastavarna2DataGridView.Name = "Zastavarna2DataGridView"
        Me.Zastavarna2DataGridView.RowHeadersWidth = 20
        Me.Zastavarna2DataGridView.Size = New System.Drawing.Size(770, 200)
        Me.Zastavarna2DataGridView.TabIndex = 1474
        '
        'IDZastavarnaDataGridViewTextBoxColumn
        '
        Me.IDZastavarnaDataGridViewTextBoxColumn.DataPropertyName = "ID-Zastavarna"
        Me.IDZastavarnaDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDZastavarnaDataGridViewTextBoxColumn.Name = "IDZastavarnaDataGridViewTextBoxColumn"
        Me.IDZastavarnaDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDZastavarnaDataGridViewTextBoxColumn.Width = 30
        '
        'DatumZastavyZastavarna
        '
        Me.DatumZastavyZastavarna.DataPropertyName = "DatumZastavyZastavarna"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DatumZastavyZastavarna.DefaultCellStyle = DataGridViewCellStyle5
        Me.DatumZastavyZastavarna.HeaderText = "Zastaveno"
        Me.DatumZastavyZastavarna.Name = "DatumZastavyZastavarna"
        Me.DatumZastavyZastavarna.Width = 70
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "DatumVyplaceniZastavarna"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column1.HeaderText = "Vyplaceni"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 70
        '
        'SmlouvaZastavarna
        '
        Me.SmlouvaZastavarna.DataPropertyName = "SmlouvaZastavarna"
        Me.SmlouvaZastavarna.HeaderText = "Smlouva"
        Me.SmlouvaZastavarna.Name = "SmlouvaZastavarna"
        Me.SmlouvaZastavarna.ReadOnly = True
        Me.SmlouvaZastavarna.Width = 70
        '
        'PredmetZastavarnaDataGridViewTextBoxColumn
        '
        Me.PredmetZastavarnaDataGridViewTextBoxColumn.DataPropertyName = "PredmetZastavarna"
        Me.PredmetZastavarnaDataGridViewTextBoxColumn.HeaderText = "Předmět"
        Me.PredmetZastavarnaDataGridViewTextBoxColumn.Name = "PredmetZastavarnaDataGridViewTextBoxColumn"
        Me.PredmetZastavarnaDataGridViewTextBoxColumn.ReadOnly = True
        Me.PredmetZastavarnaDataGridViewTextBoxColumn.Width = 150
        '
        'StavZastavarna
        '
        Me.StavZastavarna.DataPropertyName = "StavZastavarna"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StavZastavarna.DefaultCellStyle = DataGridViewCellStyle7
        Me.StavZastavarna.HeaderText = "Stav"
        Me.StavZastavarna.Name = "StavZastavarna"
        '
        'ProdlouzeniZastavarna
        '
        Me.ProdlouzeniZastavarna.DataPropertyName = "ProdlouzeniZastavarna"
        Me.ProdlouzeniZastavarna.HeaderText = "Prodloužení"
        Me.ProdlouzeniZastavarna.Name = "ProdlouzeniZastavarna"
        '
        'ZastavenoZaZastavarna
        '
        Me.ZastavenoZaZastavarna.DataPropertyName = "ZastavenoZaZastavarna"
        Me.ZastavenoZaZastavarna.HeaderText = "Zastaveno"
        Me.ZastavenoZaZastavarna.Name = "ZastavenoZaZastavarna"
        Me.ZastavenoZaZastavarna.ReadOnly = True
        '
        'PoplatekZastavarna
        '
        Me.PoplatekZastavarna.DataPropertyName = "PoplatekZastavarna"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PoplatekZastavarna.DefaultCellStyle = DataGridViewCellStyle8
        Me.PoplatekZastavarna.HeaderText = "Poplatek"
        Me.PoplatekZastavarna.Name = "PoplatekZastavarna"
        '
        'VracenoZastavarna
        '
        Me.VracenoZastavarna.DataPropertyName = "VracenoZastavarna"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VracenoZastavarna.DefaultCellStyle = DataGridViewCellStyle9
        Me.VracenoZastavarna.HeaderText = "Vráceno"
        Me.VracenoZastavarna.Name = "VracenoZastavarna"
        '
        'ProdejZastavarna
        '
        Me.ProdejZastavarna.DataPropertyName = "ProdejZastavarna"
        Me.ProdejZastavarna.HeaderText = "Prodej"
        Me.ProdejZastavarna.Name = "ProdejZastavarna"
        Me.ProdejZastavarna.ReadOnly = True
        '
        'UctovalZastavrna
        '
        Me.UctovalZastavrna.DataPropertyName = "UctovalZastavrna"
        Me.UctovalZastavrna.HeaderText = "Účtoval"
        Me.UctovalZastavrna.Name = "UctovalZastavrna"
        Me.UctovalZastavrna.ReadOnly = True
        '
        'DatumProdlouzeni
        '
        Me.DatumProdlouzeni.DataPropertyName = "DatumProdlouzeni"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DatumProdlouzeni.DefaultCellStyle = DataGridViewCellStyle10
        Me.DatumProdlouzeni.HeaderText = "Prodloužení"
        Me.DatumProdlouzeni.Name = "DatumProdlouzeni"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.tlOk)
        Me.GroupBox2.Controls.Add(Me.tCisloS)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox2.Location = New System.Drawing.Point(14, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(210, 90)
        Me.GroupBox2.TabIndex = 1473
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Vyhledávání v zastavárně"
        '
        'tlOk
        '
        Me.tlOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlOk.BackColor = System.Drawing.SystemColors.Control
        Me.tlOk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tlOk.Location = New System.Drawing.Point(147, 53)
        Me.tlOk.Name = "tlOk"
        Me.tlOk.Size = New System.Drawing.Size(50, 26)
        Me.tlOk.TabIndex = 1276
        Me.tlOk.Text = "OK"
        Me.tlOk.UseVisualStyleBackColor = False
        '
        'tCisloS
        '
        Me.tCisloS.BackColor = System.Drawing.Color.White
        Me.tCisloS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCisloS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tCisloS.Location = New System.Drawing.Point(87, 27)
        Me.tCisloS.Name = "tCisloS"
        Me.tCisloS.Size = New System.Drawing.Size(110, 20)
        Me.tCisloS.TabIndex = 1278
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(9, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 1419
        Me.Label4.Text = "Číslo smlouvy"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tZas)
        Me.TabControl1.Controls.Add(Me.tVaP)
        Me.TabControl1.Controls.Add(Me.tKomise)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(784, 344)
        Me.TabControl1.TabIndex = 0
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
        'IDVaPDataGridViewTextBoxColumn
        '
        Me.IDVaPDataGridViewTextBoxColumn.DataPropertyName = "ID-VaP"
        Me.IDVaPDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDVaPDataGridViewTextBoxColumn.Name = "IDVaPDataGridViewTextBoxColumn"
        Me.IDVaPDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDVaPDataGridViewTextBoxColumn.Width = 30
        '
        'SmlouvaVaP
        '
        Me.SmlouvaVaP.DataPropertyName = "SmlouvaVaP"
        Me.SmlouvaVaP.HeaderText = "Smlouva"
        Me.SmlouvaVaP.Name = "SmlouvaVaP"
        Me.SmlouvaVaP.ReadOnly = True
        Me.SmlouvaVaP.Width = 70
        '
        'PredmetVaPDataGridViewTextBoxColumn
        '
        Me.PredmetVaPDataGridViewTextBoxColumn.DataPropertyName = "PredmetVaP"
        Me.PredmetVaPDataGridViewTextBoxColumn.HeaderText = "Předmět"
        Me.PredmetVaPDataGridViewTextBoxColumn.Name = "PredmetVaPDataGridViewTextBoxColumn"
        Me.PredmetVaPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DokladVaP
        '
        Me.DokladVaP.DataPropertyName = "DokladVaP"
        Me.DokladVaP.HeaderText = "Doklad"
        Me.DokladVaP.Name = "DokladVaP"
        Me.DokladVaP.ReadOnly = True
        Me.DokladVaP.Width = 70
        '
        'DatumVykupuVaP
        '
        Me.DatumVykupuVaP.DataPropertyName = "DatumVykupuVaP"
        Me.DatumVykupuVaP.HeaderText = "Výkup"
        Me.DatumVykupuVaP.Name = "DatumVykupuVaP"
        Me.DatumVykupuVaP.ReadOnly = True
        Me.DatumVykupuVaP.Width = 70
        '
        'DatumProdejeVaP
        '
        Me.DatumProdejeVaP.DataPropertyName = "DatumProdejeVaP"
        Me.DatumProdejeVaP.HeaderText = "Prodej"
        Me.DatumProdejeVaP.Name = "DatumProdejeVaP"
        Me.DatumProdejeVaP.ReadOnly = True
        Me.DatumProdejeVaP.Width = 70
        '
        'StavVaP
        '
        Me.StavVaP.DataPropertyName = "StavVaP"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StavVaP.DefaultCellStyle = DataGridViewCellStyle11
        Me.StavVaP.HeaderText = "Stav"
        Me.StavVaP.Name = "StavVaP"
        '
        'NakupVaP
        '
        Me.NakupVaP.DataPropertyName = "NakupVaP"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NakupVaP.DefaultCellStyle = DataGridViewCellStyle12
        Me.NakupVaP.HeaderText = "Nákup"
        Me.NakupVaP.Name = "NakupVaP"
        Me.NakupVaP.Width = 70
        '
        'RabatVaP
        '
        Me.RabatVaP.DataPropertyName = "RabatVaP"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RabatVaP.DefaultCellStyle = DataGridViewCellStyle13
        Me.RabatVaP.HeaderText = "Rabat"
        Me.RabatVaP.Name = "RabatVaP"
        Me.RabatVaP.Width = 70
        '
        'ProdejVaP
        '
        Me.ProdejVaP.DataPropertyName = "ProdejVaP"
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ProdejVaP.DefaultCellStyle = DataGridViewCellStyle14
        Me.ProdejVaP.HeaderText = "Prodej"
        Me.ProdejVaP.Name = "ProdejVaP"
        Me.ProdejVaP.Width = 70
        '
        'DoporucenyVaP
        '
        Me.DoporucenyVaP.DataPropertyName = "DoporucenyVaP"
        Me.DoporucenyVaP.HeaderText = "Doporuceny"
        Me.DoporucenyVaP.Name = "DoporucenyVaP"
        Me.DoporucenyVaP.ReadOnly = True
        Me.DoporucenyVaP.Width = 70
        '
        'UctovalVaP
        '
        Me.UctovalVaP.DataPropertyName = "UctovalVaP"
        Me.UctovalVaP.HeaderText = "Účtoval"
        Me.UctovalVaP.Name = "UctovalVaP"
        Me.UctovalVaP.ReadOnly = True
        '
        'DatumReklamaceVaP
        '
        Me.DatumReklamaceVaP.DataPropertyName = "DatumReklamaceVaP"
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DatumReklamaceVaP.DefaultCellStyle = DataGridViewCellStyle15
        Me.DatumReklamaceVaP.HeaderText = "Reklamace"
        Me.DatumReklamaceVaP.Name = "DatumReklamaceVaP"
        '
        'Opravy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 344)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximumSize = New System.Drawing.Size(800, 383)
        Me.MinimumSize = New System.Drawing.Size(800, 383)
        Me.Name = "Opravy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Opravy"
        Me.TopMost = True
        CType(Me.AdresarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpravneniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Komise2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VaP2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zastavarna2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tKomise.ResumeLayout(False)
        Me.tKomise.PerformLayout()
        CType(Me.Komise2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.tVaP.ResumeLayout(False)
        Me.tVaP.PerformLayout()
        CType(Me.VaP2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tZas.ResumeLayout(False)
        Me.tZas.PerformLayout()
        CType(Me.Zastavarna2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents _MyDatabase_1DataSet As GardeLor._MyDatabase_1DataSet
    Friend WithEvents AdresarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AdresarTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.AdresarTableAdapter
    Friend WithEvents TableAdapterManager As GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents PokladnaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PokladnaTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaTableAdapter
    Friend WithEvents OpravneniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OpravneniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.OpravneniTableAdapter
    Friend WithEvents Zastavarna2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Zastavarna2TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.Zastavarna2TableAdapter
    Friend WithEvents VaP2TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.VaP2TableAdapter
    Friend WithEvents VaP2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Komise2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Komise2TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.Komise2TableAdapter
    Friend WithEvents tKomise As System.Windows.Forms.TabPage
    Friend WithEvents Komise2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IDKomiseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PredmetKomiseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SmlouvaKomise As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DokladKomise As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumKomise As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumProdejeKomise As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumVyplaceniKomise As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StavKomise As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupKomise As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RabatKomise As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejKomise As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DoporucenyKomise As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Účtoval As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tlUlozKomise As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tCisloDoklKom As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tlOkKomise As System.Windows.Forms.Button
    Friend WithEvents tCisloSmlKom As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tVaP As System.Windows.Forms.TabPage
    Friend WithEvents VaP2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents tlUlozVaP As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tlOkVaP As System.Windows.Forms.Button
    Friend WithEvents tCisloDokladuVaP As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tCisloSmlVaP As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tZas As System.Windows.Forms.TabPage
    Friend WithEvents tlUlozit As System.Windows.Forms.Button
    Friend WithEvents Zastavarna2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tlOk As System.Windows.Forms.Button
    Friend WithEvents tCisloS As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents NastaveniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NastaveniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter
    Friend WithEvents IDZastavarnaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumZastavyZastavarna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SmlouvaZastavarna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PredmetZastavarnaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StavZastavarna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdlouzeniZastavarna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZastavenoZaZastavarna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PoplatekZastavarna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VracenoZastavarna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejZastavarna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UctovalZastavrna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumProdlouzeni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDVaPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SmlouvaVaP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PredmetVaPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DokladVaP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumVykupuVaP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumProdejeVaP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StavVaP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupVaP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RabatVaP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejVaP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DoporucenyVaP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UctovalVaP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumReklamaceVaP As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
