Partial Class Import
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet
        Me.ZastavarnaImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaImportTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaImportTableAdapter
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
        Me.ZastavarnaImportDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.txPredmet = New System.Windows.Forms.TextBox
        Me.tlNovaZastava = New System.Windows.Forms.Button
        Me.tlVraceniZastay = New System.Windows.Forms.Button
        Me.dgViewSample = New System.Windows.Forms.DataGridView
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.IDAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KodAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JmenoAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrijmeniAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RCAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OPAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UliceAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MestoAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PSCAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PoznamkaAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Poznamka2AdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PocetSmluvAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VIPAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OPVydalAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Adresar1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.DataGridView4 = New System.Windows.Forms.DataGridView
        Me.IDVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SmlouvaVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DokladVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumVykupuVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumProdejeVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SmlouvaPrevodVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumZruseniVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KodSkupinyVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KodAdresareVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PredmetVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PoznamkaVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Poznamka2VaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrislusenstviVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SerioveCisloVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StavVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NakupVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RabatVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProdejVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DoporucenyVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GramuVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KcZaGramVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RyzostVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OstatniVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VIPVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UctovalVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PocetKovuVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumPrevoduVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumReklamaceVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VaPImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.DataGridView5 = New System.Windows.Forms.DataGridView
        Me.DataGridView6 = New System.Windows.Forms.DataGridView
        Me.IDKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SmlouvaKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DokladKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumProdejeKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumVyplaceniKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DadumZruseniKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumReklamaceKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumPrevoduKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KodSkupinyKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KodAdresareKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PredmetKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PoznamkaKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Poznamka2KomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrislusenstviKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SerioveCisloKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StavKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NakupKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RabatKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProdejKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DoporucenyKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GramuKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KcZaGramKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RyzostKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OstatniKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PocetKovuKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UctovalKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DnuKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VIPKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KomiseImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button8 = New System.Windows.Forms.Button
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.DataGridView7 = New System.Windows.Forms.DataGridView
        Me.DataGridView8 = New System.Windows.Forms.DataGridView
        Me.IDMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumNakupuMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumProdejeMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumZruseniMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PredmetMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PoznamkaMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Poznamka2MalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StavMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KodSkupinyMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KodDodavateleMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FaCisloMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UctovalMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DokladMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NakupMalBezDPHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NakupMalDPHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NakupMalSDPHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NakupMalDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NakupMalSDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KusuMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProdejMalDPHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProdejMalSPDHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProdejMalDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DokladMalNakupDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MaloobchodImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Button11 = New System.Windows.Forms.Button
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.DataGridView9 = New System.Windows.Forms.DataGridView
        Me.DataGridView10 = New System.Windows.Forms.DataGridView
        Me.IDPokladnyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypPlatbyPokladnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CisloDokladuPokladnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CisloSmluvPokladnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumZaplaceniPokladnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CastkaPokladnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NaPokladnePokladnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PoznamkaPokladnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UctovalPokladnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StavPokladnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PokladnaImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Button14 = New System.Windows.Forms.Button
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.DataGridView11 = New System.Windows.Forms.DataGridView
        Me.DataGridView12 = New System.Windows.Forms.DataGridView
        Me.IDDochazkyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JmenoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZacatekDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KonecDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HodinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MinutyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DochazkaImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Button17 = New System.Windows.Forms.Button
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Adresar1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Adresar1TableAdapter
        Me.VaPImportTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.VaPImportTableAdapter
        Me.KomiseImportTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.KomiseImportTableAdapter
        Me.MaloobchodImportTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodImportTableAdapter
        Me.PokladnaImportTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaImportTableAdapter
        Me.DochazkaImportTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.DochazkaImportTableAdapter
        Me.DochazkaImport2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DochazkaImport2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.DochazkaImport2TableAdapter
        Me.ZastavarnaImport2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaImport2TableAdapter
        Me.ZastavarnaImport2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodSkladBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodSkladTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkladTableAdapter
        Me.ZastvarnaVysledky11BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastvarnaVysledky11TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastvarnaVysledky11TableAdapter
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaImportDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.dgViewSample, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Adresar1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VaPImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomiseImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PokladnaImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.DataGridView11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DochazkaImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.DochazkaImport2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaImport2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodSkladBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastvarnaVysledky11BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ZastavarnaImportBindingSource
        '
        Me.ZastavarnaImportBindingSource.DataMember = "ZastavarnaImport"
        Me.ZastavarnaImportBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavarnaImportTableAdapter
        '
        Me.ZastavarnaImportTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.VaPImportTableAdapter = Nothing
        Me.TableAdapterManager.Zastavarna2TableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaImportTableAdapter = Me.ZastavarnaImportTableAdapter
        Me.TableAdapterManager.ZastavarnaPrevodVaPTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPropadTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaSmlTypTableAdapter = Nothing
        '
        'ZastavarnaImportDataGridView
        '
        Me.ZastavarnaImportDataGridView.AutoGenerateColumns = False
        Me.ZastavarnaImportDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ZastavarnaImportDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28})
        Me.ZastavarnaImportDataGridView.AllowUserToAddRows = False
        Me.ZastavarnaImportDataGridView.DataSource = Me.ZastavarnaImportBindingSource
        Me.ZastavarnaImportDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZastavarnaImportDataGridView.Location = New System.Drawing.Point(3, 69)
        Me.ZastavarnaImportDataGridView.Name = "ZastavarnaImportDataGridView"
        Me.ZastavarnaImportDataGridView.Size = New System.Drawing.Size(1079, 365)
        Me.ZastavarnaImportDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID-Zastavarna"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID-Zastavarna"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DokladZastavarna"
        Me.DataGridViewTextBoxColumn2.HeaderText = "DokladZastavarna"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DatumZastavyZastavarna"
        Me.DataGridViewTextBoxColumn3.HeaderText = "DatumZastavyZastavarna"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DatumVyplaceniZastavarna"
        Me.DataGridViewTextBoxColumn4.HeaderText = "DatumVyplaceniZastavarna"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DatumZruseniZastavarna"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DatumZruseniZastavarna"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "DatumPrevedeniZastavarna"
        Me.DataGridViewTextBoxColumn6.HeaderText = "DatumPrevedeniZastavarna"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "PredmetZastavarna"
        Me.DataGridViewTextBoxColumn7.HeaderText = "PredmetZastavarna"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "KodSkupinyZastavarna"
        Me.DataGridViewTextBoxColumn8.HeaderText = "KodSkupinyZastavarna"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "SerioveCisloZastavarna"
        Me.DataGridViewTextBoxColumn9.HeaderText = "SerioveCisloZastavarna"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "PrislusenstviZastavarna"
        Me.DataGridViewTextBoxColumn10.HeaderText = "PrislusenstviZastavarna"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PoznamkaZastavarna"
        Me.DataGridViewTextBoxColumn11.HeaderText = "PoznamkaZastavarna"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Poznamka2Zastavarna"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Poznamka2Zastavarna"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "KodAdresareZastavarna"
        Me.DataGridViewTextBoxColumn13.HeaderText = "KodAdresareZastavarna"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "StavZastavarna"
        Me.DataGridViewTextBoxColumn14.HeaderText = "StavZastavarna"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ProdlouzeniZastavarna"
        Me.DataGridViewTextBoxColumn15.HeaderText = "ProdlouzeniZastavarna"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "GramuZastavarna"
        Me.DataGridViewTextBoxColumn16.HeaderText = "GramuZastavarna"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "KcZaGramZastavarna"
        Me.DataGridViewTextBoxColumn17.HeaderText = "KcZaGramZastavarna"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "RyzostZastavarna"
        Me.DataGridViewTextBoxColumn18.HeaderText = "RyzostZastavarna"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ZastavenoZaZastavarna"
        Me.DataGridViewTextBoxColumn19.HeaderText = "ZastavenoZaZastavarna"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "PoplatekZastavarna"
        Me.DataGridViewTextBoxColumn20.HeaderText = "PoplatekZastavarna"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "VracenoZastavarna"
        Me.DataGridViewTextBoxColumn21.HeaderText = "VracenoZastavarna"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ProdejZastavarna"
        Me.DataGridViewTextBoxColumn22.HeaderText = "ProdejZastavarna"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "DnuZastavarna"
        Me.DataGridViewTextBoxColumn23.HeaderText = "DnuZastavarna"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "OstatniZastavarna"
        Me.DataGridViewTextBoxColumn24.HeaderText = "OstatniZastavarna"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "VIPZastavarna"
        Me.DataGridViewTextBoxColumn25.HeaderText = "VIPZastavarna"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "SmlouvaZastavarna"
        Me.DataGridViewTextBoxColumn26.HeaderText = "SmlouvaZastavarna"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "UctovalZastavrna"
        Me.DataGridViewTextBoxColumn27.HeaderText = "UctovalZastavrna"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "PocetKovuZastavarna"
        Me.DataGridViewTextBoxColumn28.HeaderText = "PocetKovuZastavarna"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.txPredmet)
        Me.Panel1.Controls.Add(Me.tlNovaZastava)
        Me.Panel1.Controls.Add(Me.tlVraceniZastay)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1079, 66)
        Me.Panel1.TabIndex = 2
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button4.Location = New System.Drawing.Point(472, 17)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(65, 30)
        Me.Button4.TabIndex = 1483
        Me.Button4.Text = "Ulož"
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button4.UseVisualStyleBackColor = False
        '
        'txPredmet
        '
        Me.txPredmet.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txPredmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txPredmet.Location = New System.Drawing.Point(149, 23)
        Me.txPredmet.Name = "txPredmet"
        Me.txPredmet.Size = New System.Drawing.Size(317, 20)
        Me.txPredmet.TabIndex = 1482
        '
        'tlNovaZastava
        '
        Me.tlNovaZastava.BackColor = System.Drawing.SystemColors.Control
        Me.tlNovaZastava.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlNovaZastava.Location = New System.Drawing.Point(12, 17)
        Me.tlNovaZastava.Name = "tlNovaZastava"
        Me.tlNovaZastava.Size = New System.Drawing.Size(60, 30)
        Me.tlNovaZastava.TabIndex = 1480
        Me.tlNovaZastava.Text = "Vyber"
        Me.tlNovaZastava.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlNovaZastava.UseVisualStyleBackColor = False
        '
        'tlVraceniZastay
        '
        Me.tlVraceniZastay.BackColor = System.Drawing.SystemColors.Control
        Me.tlVraceniZastay.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tlVraceniZastay.Location = New System.Drawing.Point(78, 17)
        Me.tlVraceniZastay.Name = "tlVraceniZastay"
        Me.tlVraceniZastay.Size = New System.Drawing.Size(65, 30)
        Me.tlVraceniZastay.TabIndex = 1481
        Me.tlVraceniZastay.Text = "Načti"
        Me.tlVraceniZastay.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlVraceniZastay.UseVisualStyleBackColor = False
        '
        'dgViewSample
        '
        Me.dgViewSample.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgViewSample.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgViewSample.Location = New System.Drawing.Point(3, 434)
        Me.dgViewSample.Name = "dgViewSample"
        Me.dgViewSample.Size = New System.Drawing.Size(1079, 323)
        Me.dgViewSample.TabIndex = 3
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1093, 782)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Controls.Add(Me.DataGridView2)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1085, 756)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Adresar"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowDrop = True
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 432)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1079, 321)
        Me.DataGridView1.TabIndex = 6
        '
        'DataGridView2
        '
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDAdresarDataGridViewTextBoxColumn, Me.KodAdresarDataGridViewTextBoxColumn, Me.DatumAdresarDataGridViewTextBoxColumn, Me.JmenoAdresarDataGridViewTextBoxColumn, Me.PrijmeniAdresarDataGridViewTextBoxColumn, Me.RCAdresarDataGridViewTextBoxColumn, Me.OPAdresarDataGridViewTextBoxColumn, Me.UliceAdresarDataGridViewTextBoxColumn, Me.MestoAdresarDataGridViewTextBoxColumn, Me.PSCAdresarDataGridViewTextBoxColumn, Me.PoznamkaAdresarDataGridViewTextBoxColumn, Me.Poznamka2AdresarDataGridViewTextBoxColumn, Me.PocetSmluvAdresarDataGridViewTextBoxColumn, Me.VIPAdresarDataGridViewTextBoxColumn, Me.OPVydalAdresarDataGridViewTextBoxColumn})
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.DataSource = Me.Adresar1BindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView2.Location = New System.Drawing.Point(3, 67)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(1079, 365)
        Me.DataGridView2.TabIndex = 4
        '
        'IDAdresarDataGridViewTextBoxColumn
        '
        Me.IDAdresarDataGridViewTextBoxColumn.DataPropertyName = "ID-Adresar"
        Me.IDAdresarDataGridViewTextBoxColumn.HeaderText = "ID-Adresar"
        Me.IDAdresarDataGridViewTextBoxColumn.Name = "IDAdresarDataGridViewTextBoxColumn"
        '
        'KodAdresarDataGridViewTextBoxColumn
        '
        Me.KodAdresarDataGridViewTextBoxColumn.DataPropertyName = "KodAdresar"
        Me.KodAdresarDataGridViewTextBoxColumn.HeaderText = "KodAdresar"
        Me.KodAdresarDataGridViewTextBoxColumn.Name = "KodAdresarDataGridViewTextBoxColumn"
        '
        'DatumAdresarDataGridViewTextBoxColumn
        '
        Me.DatumAdresarDataGridViewTextBoxColumn.DataPropertyName = "DatumAdresar"
        Me.DatumAdresarDataGridViewTextBoxColumn.HeaderText = "DatumAdresar"
        Me.DatumAdresarDataGridViewTextBoxColumn.Name = "DatumAdresarDataGridViewTextBoxColumn"
        '
        'JmenoAdresarDataGridViewTextBoxColumn
        '
        Me.JmenoAdresarDataGridViewTextBoxColumn.DataPropertyName = "JmenoAdresar"
        Me.JmenoAdresarDataGridViewTextBoxColumn.HeaderText = "JmenoAdresar"
        Me.JmenoAdresarDataGridViewTextBoxColumn.Name = "JmenoAdresarDataGridViewTextBoxColumn"
        '
        'PrijmeniAdresarDataGridViewTextBoxColumn
        '
        Me.PrijmeniAdresarDataGridViewTextBoxColumn.DataPropertyName = "PrijmeniAdresar"
        Me.PrijmeniAdresarDataGridViewTextBoxColumn.HeaderText = "PrijmeniAdresar"
        Me.PrijmeniAdresarDataGridViewTextBoxColumn.Name = "PrijmeniAdresarDataGridViewTextBoxColumn"
        '
        'RCAdresarDataGridViewTextBoxColumn
        '
        Me.RCAdresarDataGridViewTextBoxColumn.DataPropertyName = "RCAdresar"
        Me.RCAdresarDataGridViewTextBoxColumn.HeaderText = "RCAdresar"
        Me.RCAdresarDataGridViewTextBoxColumn.Name = "RCAdresarDataGridViewTextBoxColumn"
        '
        'OPAdresarDataGridViewTextBoxColumn
        '
        Me.OPAdresarDataGridViewTextBoxColumn.DataPropertyName = "OPAdresar"
        Me.OPAdresarDataGridViewTextBoxColumn.HeaderText = "OPAdresar"
        Me.OPAdresarDataGridViewTextBoxColumn.Name = "OPAdresarDataGridViewTextBoxColumn"
        '
        'UliceAdresarDataGridViewTextBoxColumn
        '
        Me.UliceAdresarDataGridViewTextBoxColumn.DataPropertyName = "UliceAdresar"
        Me.UliceAdresarDataGridViewTextBoxColumn.HeaderText = "UliceAdresar"
        Me.UliceAdresarDataGridViewTextBoxColumn.Name = "UliceAdresarDataGridViewTextBoxColumn"
        '
        'MestoAdresarDataGridViewTextBoxColumn
        '
        Me.MestoAdresarDataGridViewTextBoxColumn.DataPropertyName = "MestoAdresar"
        Me.MestoAdresarDataGridViewTextBoxColumn.HeaderText = "MestoAdresar"
        Me.MestoAdresarDataGridViewTextBoxColumn.Name = "MestoAdresarDataGridViewTextBoxColumn"
        '
        'PSCAdresarDataGridViewTextBoxColumn
        '
        Me.PSCAdresarDataGridViewTextBoxColumn.DataPropertyName = "PSCAdresar"
        Me.PSCAdresarDataGridViewTextBoxColumn.HeaderText = "PSCAdresar"
        Me.PSCAdresarDataGridViewTextBoxColumn.Name = "PSCAdresarDataGridViewTextBoxColumn"
        '
        'PoznamkaAdresarDataGridViewTextBoxColumn
        '
        Me.PoznamkaAdresarDataGridViewTextBoxColumn.DataPropertyName = "PoznamkaAdresar"
        Me.PoznamkaAdresarDataGridViewTextBoxColumn.HeaderText = "PoznamkaAdresar"
        Me.PoznamkaAdresarDataGridViewTextBoxColumn.Name = "PoznamkaAdresarDataGridViewTextBoxColumn"
        '
        'Poznamka2AdresarDataGridViewTextBoxColumn
        '
        Me.Poznamka2AdresarDataGridViewTextBoxColumn.DataPropertyName = "Poznamka2Adresar"
        Me.Poznamka2AdresarDataGridViewTextBoxColumn.HeaderText = "Poznamka2Adresar"
        Me.Poznamka2AdresarDataGridViewTextBoxColumn.Name = "Poznamka2AdresarDataGridViewTextBoxColumn"
        '
        'PocetSmluvAdresarDataGridViewTextBoxColumn
        '
        Me.PocetSmluvAdresarDataGridViewTextBoxColumn.DataPropertyName = "PocetSmluvAdresar"
        Me.PocetSmluvAdresarDataGridViewTextBoxColumn.HeaderText = "PocetSmluvAdresar"
        Me.PocetSmluvAdresarDataGridViewTextBoxColumn.Name = "PocetSmluvAdresarDataGridViewTextBoxColumn"
        '
        'VIPAdresarDataGridViewTextBoxColumn
        '
        Me.VIPAdresarDataGridViewTextBoxColumn.DataPropertyName = "VIPAdresar"
        Me.VIPAdresarDataGridViewTextBoxColumn.HeaderText = "VIPAdresar"
        Me.VIPAdresarDataGridViewTextBoxColumn.Name = "VIPAdresarDataGridViewTextBoxColumn"
        '
        'OPVydalAdresarDataGridViewTextBoxColumn
        '
        Me.OPVydalAdresarDataGridViewTextBoxColumn.DataPropertyName = "OPVydalAdresar"
        Me.OPVydalAdresarDataGridViewTextBoxColumn.HeaderText = "OPVydalAdresar"
        Me.OPVydalAdresarDataGridViewTextBoxColumn.Name = "OPVydalAdresarDataGridViewTextBoxColumn"
        '
        'Adresar1BindingSource
        '
        Me.Adresar1BindingSource.DataMember = "Adresar1"
        Me.Adresar1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1079, 64)
        Me.Panel2.TabIndex = 5
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Location = New System.Drawing.Point(472, 17)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(65, 30)
        Me.Button3.TabIndex = 1482
        Me.Button3.Text = "Ulož"
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(149, 23)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(317, 20)
        Me.TextBox1.TabIndex = 1482
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(12, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 30)
        Me.Button1.TabIndex = 1480
        Me.Button1.Text = "Vyber"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(78, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(65, 30)
        Me.Button2.TabIndex = 1481
        Me.Button2.Text = "Načti"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.dgViewSample)
        Me.TabPage1.Controls.Add(Me.ZastavarnaImportDataGridView)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1085, 756)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Zastavarna"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView3)
        Me.TabPage3.Controls.Add(Me.DataGridView4)
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1085, 756)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "VaP"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(0, 431)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(1085, 325)
        Me.DataGridView3.TabIndex = 6
        '
        'DataGridView4
        '
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDVaPDataGridViewTextBoxColumn, Me.SmlouvaVaPDataGridViewTextBoxColumn, Me.DokladVaPDataGridViewTextBoxColumn, Me.DatumVykupuVaPDataGridViewTextBoxColumn, Me.DatumProdejeVaPDataGridViewTextBoxColumn, Me.SmlouvaPrevodVaPDataGridViewTextBoxColumn, Me.DatumZruseniVaPDataGridViewTextBoxColumn, Me.KodSkupinyVaPDataGridViewTextBoxColumn, Me.KodAdresareVaPDataGridViewTextBoxColumn, Me.PredmetVaPDataGridViewTextBoxColumn, Me.PoznamkaVaPDataGridViewTextBoxColumn, Me.Poznamka2VaPDataGridViewTextBoxColumn, Me.PrislusenstviVaPDataGridViewTextBoxColumn, Me.SerioveCisloVaPDataGridViewTextBoxColumn, Me.StavVaPDataGridViewTextBoxColumn, Me.NakupVaPDataGridViewTextBoxColumn, Me.RabatVaPDataGridViewTextBoxColumn, Me.ProdejVaPDataGridViewTextBoxColumn, Me.DoporucenyVaPDataGridViewTextBoxColumn, Me.GramuVaPDataGridViewTextBoxColumn, Me.KcZaGramVaPDataGridViewTextBoxColumn, Me.RyzostVaPDataGridViewTextBoxColumn, Me.OstatniVaPDataGridViewTextBoxColumn, Me.VIPVaPDataGridViewTextBoxColumn, Me.UctovalVaPDataGridViewTextBoxColumn, Me.PocetKovuVaPDataGridViewTextBoxColumn, Me.DatumPrevoduVaPDataGridViewTextBoxColumn, Me.DatumReklamaceVaPDataGridViewTextBoxColumn})
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.DataSource = Me.VaPImportBindingSource
        Me.DataGridView4.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView4.Location = New System.Drawing.Point(0, 66)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(1085, 365)
        Me.DataGridView4.TabIndex = 4
        '
        'IDVaPDataGridViewTextBoxColumn
        '
        Me.IDVaPDataGridViewTextBoxColumn.DataPropertyName = "ID-VaP"
        Me.IDVaPDataGridViewTextBoxColumn.HeaderText = "ID-VaP"
        Me.IDVaPDataGridViewTextBoxColumn.Name = "IDVaPDataGridViewTextBoxColumn"
        '
        'SmlouvaVaPDataGridViewTextBoxColumn
        '
        Me.SmlouvaVaPDataGridViewTextBoxColumn.DataPropertyName = "SmlouvaVaP"
        Me.SmlouvaVaPDataGridViewTextBoxColumn.HeaderText = "SmlouvaVaP"
        Me.SmlouvaVaPDataGridViewTextBoxColumn.Name = "SmlouvaVaPDataGridViewTextBoxColumn"
        '
        'DokladVaPDataGridViewTextBoxColumn
        '
        Me.DokladVaPDataGridViewTextBoxColumn.DataPropertyName = "DokladVaP"
        Me.DokladVaPDataGridViewTextBoxColumn.HeaderText = "DokladVaP"
        Me.DokladVaPDataGridViewTextBoxColumn.Name = "DokladVaPDataGridViewTextBoxColumn"
        '
        'DatumVykupuVaPDataGridViewTextBoxColumn
        '
        Me.DatumVykupuVaPDataGridViewTextBoxColumn.DataPropertyName = "DatumVykupuVaP"
        Me.DatumVykupuVaPDataGridViewTextBoxColumn.HeaderText = "DatumVykupuVaP"
        Me.DatumVykupuVaPDataGridViewTextBoxColumn.Name = "DatumVykupuVaPDataGridViewTextBoxColumn"
        '
        'DatumProdejeVaPDataGridViewTextBoxColumn
        '
        Me.DatumProdejeVaPDataGridViewTextBoxColumn.DataPropertyName = "DatumProdejeVaP"
        Me.DatumProdejeVaPDataGridViewTextBoxColumn.HeaderText = "DatumProdejeVaP"
        Me.DatumProdejeVaPDataGridViewTextBoxColumn.Name = "DatumProdejeVaPDataGridViewTextBoxColumn"
        '
        'SmlouvaPrevodVaPDataGridViewTextBoxColumn
        '
        Me.SmlouvaPrevodVaPDataGridViewTextBoxColumn.DataPropertyName = "SmlouvaPrevodVaP"
        Me.SmlouvaPrevodVaPDataGridViewTextBoxColumn.HeaderText = "SmlouvaPrevodVaP"
        Me.SmlouvaPrevodVaPDataGridViewTextBoxColumn.Name = "SmlouvaPrevodVaPDataGridViewTextBoxColumn"
        '
        'DatumZruseniVaPDataGridViewTextBoxColumn
        '
        Me.DatumZruseniVaPDataGridViewTextBoxColumn.DataPropertyName = "DatumZruseniVaP"
        Me.DatumZruseniVaPDataGridViewTextBoxColumn.HeaderText = "DatumZruseniVaP"
        Me.DatumZruseniVaPDataGridViewTextBoxColumn.Name = "DatumZruseniVaPDataGridViewTextBoxColumn"
        '
        'KodSkupinyVaPDataGridViewTextBoxColumn
        '
        Me.KodSkupinyVaPDataGridViewTextBoxColumn.DataPropertyName = "KodSkupinyVaP"
        Me.KodSkupinyVaPDataGridViewTextBoxColumn.HeaderText = "KodSkupinyVaP"
        Me.KodSkupinyVaPDataGridViewTextBoxColumn.Name = "KodSkupinyVaPDataGridViewTextBoxColumn"
        '
        'KodAdresareVaPDataGridViewTextBoxColumn
        '
        Me.KodAdresareVaPDataGridViewTextBoxColumn.DataPropertyName = "KodAdresareVaP"
        Me.KodAdresareVaPDataGridViewTextBoxColumn.HeaderText = "KodAdresareVaP"
        Me.KodAdresareVaPDataGridViewTextBoxColumn.Name = "KodAdresareVaPDataGridViewTextBoxColumn"
        '
        'PredmetVaPDataGridViewTextBoxColumn
        '
        Me.PredmetVaPDataGridViewTextBoxColumn.DataPropertyName = "PredmetVaP"
        Me.PredmetVaPDataGridViewTextBoxColumn.HeaderText = "PredmetVaP"
        Me.PredmetVaPDataGridViewTextBoxColumn.Name = "PredmetVaPDataGridViewTextBoxColumn"
        '
        'PoznamkaVaPDataGridViewTextBoxColumn
        '
        Me.PoznamkaVaPDataGridViewTextBoxColumn.DataPropertyName = "PoznamkaVaP"
        Me.PoznamkaVaPDataGridViewTextBoxColumn.HeaderText = "PoznamkaVaP"
        Me.PoznamkaVaPDataGridViewTextBoxColumn.Name = "PoznamkaVaPDataGridViewTextBoxColumn"
        '
        'Poznamka2VaPDataGridViewTextBoxColumn
        '
        Me.Poznamka2VaPDataGridViewTextBoxColumn.DataPropertyName = "Poznamka2VaP"
        Me.Poznamka2VaPDataGridViewTextBoxColumn.HeaderText = "Poznamka2VaP"
        Me.Poznamka2VaPDataGridViewTextBoxColumn.Name = "Poznamka2VaPDataGridViewTextBoxColumn"
        '
        'PrislusenstviVaPDataGridViewTextBoxColumn
        '
        Me.PrislusenstviVaPDataGridViewTextBoxColumn.DataPropertyName = "PrislusenstviVaP"
        Me.PrislusenstviVaPDataGridViewTextBoxColumn.HeaderText = "PrislusenstviVaP"
        Me.PrislusenstviVaPDataGridViewTextBoxColumn.Name = "PrislusenstviVaPDataGridViewTextBoxColumn"
        '
        'SerioveCisloVaPDataGridViewTextBoxColumn
        '
        Me.SerioveCisloVaPDataGridViewTextBoxColumn.DataPropertyName = "SerioveCisloVaP"
        Me.SerioveCisloVaPDataGridViewTextBoxColumn.HeaderText = "SerioveCisloVaP"
        Me.SerioveCisloVaPDataGridViewTextBoxColumn.Name = "SerioveCisloVaPDataGridViewTextBoxColumn"
        '
        'StavVaPDataGridViewTextBoxColumn
        '
        Me.StavVaPDataGridViewTextBoxColumn.DataPropertyName = "StavVaP"
        Me.StavVaPDataGridViewTextBoxColumn.HeaderText = "StavVaP"
        Me.StavVaPDataGridViewTextBoxColumn.Name = "StavVaPDataGridViewTextBoxColumn"
        '
        'NakupVaPDataGridViewTextBoxColumn
        '
        Me.NakupVaPDataGridViewTextBoxColumn.DataPropertyName = "NakupVaP"
        Me.NakupVaPDataGridViewTextBoxColumn.HeaderText = "NakupVaP"
        Me.NakupVaPDataGridViewTextBoxColumn.Name = "NakupVaPDataGridViewTextBoxColumn"
        '
        'RabatVaPDataGridViewTextBoxColumn
        '
        Me.RabatVaPDataGridViewTextBoxColumn.DataPropertyName = "RabatVaP"
        Me.RabatVaPDataGridViewTextBoxColumn.HeaderText = "RabatVaP"
        Me.RabatVaPDataGridViewTextBoxColumn.Name = "RabatVaPDataGridViewTextBoxColumn"
        '
        'ProdejVaPDataGridViewTextBoxColumn
        '
        Me.ProdejVaPDataGridViewTextBoxColumn.DataPropertyName = "ProdejVaP"
        Me.ProdejVaPDataGridViewTextBoxColumn.HeaderText = "ProdejVaP"
        Me.ProdejVaPDataGridViewTextBoxColumn.Name = "ProdejVaPDataGridViewTextBoxColumn"
        '
        'DoporucenyVaPDataGridViewTextBoxColumn
        '
        Me.DoporucenyVaPDataGridViewTextBoxColumn.DataPropertyName = "DoporucenyVaP"
        Me.DoporucenyVaPDataGridViewTextBoxColumn.HeaderText = "DoporucenyVaP"
        Me.DoporucenyVaPDataGridViewTextBoxColumn.Name = "DoporucenyVaPDataGridViewTextBoxColumn"
        '
        'GramuVaPDataGridViewTextBoxColumn
        '
        Me.GramuVaPDataGridViewTextBoxColumn.DataPropertyName = "GramuVaP"
        Me.GramuVaPDataGridViewTextBoxColumn.HeaderText = "GramuVaP"
        Me.GramuVaPDataGridViewTextBoxColumn.Name = "GramuVaPDataGridViewTextBoxColumn"
        '
        'KcZaGramVaPDataGridViewTextBoxColumn
        '
        Me.KcZaGramVaPDataGridViewTextBoxColumn.DataPropertyName = "KcZaGramVaP"
        Me.KcZaGramVaPDataGridViewTextBoxColumn.HeaderText = "KcZaGramVaP"
        Me.KcZaGramVaPDataGridViewTextBoxColumn.Name = "KcZaGramVaPDataGridViewTextBoxColumn"
        '
        'RyzostVaPDataGridViewTextBoxColumn
        '
        Me.RyzostVaPDataGridViewTextBoxColumn.DataPropertyName = "RyzostVaP"
        Me.RyzostVaPDataGridViewTextBoxColumn.HeaderText = "RyzostVaP"
        Me.RyzostVaPDataGridViewTextBoxColumn.Name = "RyzostVaPDataGridViewTextBoxColumn"
        '
        'OstatniVaPDataGridViewTextBoxColumn
        '
        Me.OstatniVaPDataGridViewTextBoxColumn.DataPropertyName = "OstatniVaP"
        Me.OstatniVaPDataGridViewTextBoxColumn.HeaderText = "OstatniVaP"
        Me.OstatniVaPDataGridViewTextBoxColumn.Name = "OstatniVaPDataGridViewTextBoxColumn"
        '
        'VIPVaPDataGridViewTextBoxColumn
        '
        Me.VIPVaPDataGridViewTextBoxColumn.DataPropertyName = "VIPVaP"
        Me.VIPVaPDataGridViewTextBoxColumn.HeaderText = "VIPVaP"
        Me.VIPVaPDataGridViewTextBoxColumn.Name = "VIPVaPDataGridViewTextBoxColumn"
        '
        'UctovalVaPDataGridViewTextBoxColumn
        '
        Me.UctovalVaPDataGridViewTextBoxColumn.DataPropertyName = "UctovalVaP"
        Me.UctovalVaPDataGridViewTextBoxColumn.HeaderText = "UctovalVaP"
        Me.UctovalVaPDataGridViewTextBoxColumn.Name = "UctovalVaPDataGridViewTextBoxColumn"
        '
        'PocetKovuVaPDataGridViewTextBoxColumn
        '
        Me.PocetKovuVaPDataGridViewTextBoxColumn.DataPropertyName = "PocetKovuVaP"
        Me.PocetKovuVaPDataGridViewTextBoxColumn.HeaderText = "PocetKovuVaP"
        Me.PocetKovuVaPDataGridViewTextBoxColumn.Name = "PocetKovuVaPDataGridViewTextBoxColumn"
        '
        'DatumPrevoduVaPDataGridViewTextBoxColumn
        '
        Me.DatumPrevoduVaPDataGridViewTextBoxColumn.DataPropertyName = "DatumPrevoduVaP"
        Me.DatumPrevoduVaPDataGridViewTextBoxColumn.HeaderText = "DatumPrevoduVaP"
        Me.DatumPrevoduVaPDataGridViewTextBoxColumn.Name = "DatumPrevoduVaPDataGridViewTextBoxColumn"
        '
        'DatumReklamaceVaPDataGridViewTextBoxColumn
        '
        Me.DatumReklamaceVaPDataGridViewTextBoxColumn.DataPropertyName = "DatumReklamaceVaP"
        Me.DatumReklamaceVaPDataGridViewTextBoxColumn.HeaderText = "DatumReklamaceVaP"
        Me.DatumReklamaceVaPDataGridViewTextBoxColumn.Name = "DatumReklamaceVaPDataGridViewTextBoxColumn"
        '
        'VaPImportBindingSource
        '
        Me.VaPImportBindingSource.DataMember = "VaPImport"
        Me.VaPImportBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.Button6)
        Me.Panel3.Controls.Add(Me.Button7)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1085, 66)
        Me.Panel3.TabIndex = 5
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button5.Location = New System.Drawing.Point(472, 17)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(65, 30)
        Me.Button5.TabIndex = 1483
        Me.Button5.Text = "Ulož"
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(149, 23)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(317, 20)
        Me.TextBox2.TabIndex = 1482
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button6.Location = New System.Drawing.Point(12, 17)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(60, 30)
        Me.Button6.TabIndex = 1480
        Me.Button6.Text = "Vyber"
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button7.Location = New System.Drawing.Point(78, 17)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(65, 30)
        Me.Button7.TabIndex = 1481
        Me.Button7.Text = "Načti"
        Me.Button7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button7.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView5)
        Me.TabPage4.Controls.Add(Me.DataGridView6)
        Me.TabPage4.Controls.Add(Me.Panel4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1085, 756)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Komise"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridView5
        '
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView5.Location = New System.Drawing.Point(0, 431)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(1085, 329)
        Me.DataGridView5.TabIndex = 6
        '
        'DataGridView6
        '
        Me.DataGridView6.AutoGenerateColumns = False
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDKomiseDataGridViewTextBoxColumn, Me.SmlouvaKomiseDataGridViewTextBoxColumn, Me.DokladKomiseDataGridViewTextBoxColumn, Me.DatumKomiseDataGridViewTextBoxColumn, Me.DatumProdejeKomiseDataGridViewTextBoxColumn, Me.DatumVyplaceniKomiseDataGridViewTextBoxColumn, Me.DadumZruseniKomiseDataGridViewTextBoxColumn, Me.DatumReklamaceKomiseDataGridViewTextBoxColumn, Me.DatumPrevoduKomiseDataGridViewTextBoxColumn, Me.KodSkupinyKomiseDataGridViewTextBoxColumn, Me.KodAdresareKomiseDataGridViewTextBoxColumn, Me.PredmetKomiseDataGridViewTextBoxColumn, Me.PoznamkaKomiseDataGridViewTextBoxColumn, Me.Poznamka2KomiseDataGridViewTextBoxColumn, Me.PrislusenstviKomiseDataGridViewTextBoxColumn, Me.SerioveCisloKomiseDataGridViewTextBoxColumn, Me.StavKomiseDataGridViewTextBoxColumn, Me.NakupKomiseDataGridViewTextBoxColumn, Me.RabatKomiseDataGridViewTextBoxColumn, Me.ProdejKomiseDataGridViewTextBoxColumn, Me.DoporucenyKomiseDataGridViewTextBoxColumn, Me.GramuKomiseDataGridViewTextBoxColumn, Me.KcZaGramKomiseDataGridViewTextBoxColumn, Me.RyzostKomiseDataGridViewTextBoxColumn, Me.OstatniKomiseDataGridViewTextBoxColumn, Me.PocetKovuKomiseDataGridViewTextBoxColumn, Me.UctovalKomiseDataGridViewTextBoxColumn, Me.DnuKomiseDataGridViewTextBoxColumn, Me.VIPKomiseDataGridViewTextBoxColumn})
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.DataSource = Me.KomiseImportBindingSource
        Me.DataGridView6.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView6.Location = New System.Drawing.Point(0, 66)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.Size = New System.Drawing.Size(1085, 365)
        Me.DataGridView6.TabIndex = 4
        '
        'IDKomiseDataGridViewTextBoxColumn
        '
        Me.IDKomiseDataGridViewTextBoxColumn.DataPropertyName = "ID-Komise"
        Me.IDKomiseDataGridViewTextBoxColumn.HeaderText = "ID-Komise"
        Me.IDKomiseDataGridViewTextBoxColumn.Name = "IDKomiseDataGridViewTextBoxColumn"
        '
        'SmlouvaKomiseDataGridViewTextBoxColumn
        '
        Me.SmlouvaKomiseDataGridViewTextBoxColumn.DataPropertyName = "SmlouvaKomise"
        Me.SmlouvaKomiseDataGridViewTextBoxColumn.HeaderText = "SmlouvaKomise"
        Me.SmlouvaKomiseDataGridViewTextBoxColumn.Name = "SmlouvaKomiseDataGridViewTextBoxColumn"
        '
        'DokladKomiseDataGridViewTextBoxColumn
        '
        Me.DokladKomiseDataGridViewTextBoxColumn.DataPropertyName = "DokladKomise"
        Me.DokladKomiseDataGridViewTextBoxColumn.HeaderText = "DokladKomise"
        Me.DokladKomiseDataGridViewTextBoxColumn.Name = "DokladKomiseDataGridViewTextBoxColumn"
        '
        'DatumKomiseDataGridViewTextBoxColumn
        '
        Me.DatumKomiseDataGridViewTextBoxColumn.DataPropertyName = "DatumKomise"
        Me.DatumKomiseDataGridViewTextBoxColumn.HeaderText = "DatumKomise"
        Me.DatumKomiseDataGridViewTextBoxColumn.Name = "DatumKomiseDataGridViewTextBoxColumn"
        '
        'DatumProdejeKomiseDataGridViewTextBoxColumn
        '
        Me.DatumProdejeKomiseDataGridViewTextBoxColumn.DataPropertyName = "DatumProdejeKomise"
        Me.DatumProdejeKomiseDataGridViewTextBoxColumn.HeaderText = "DatumProdejeKomise"
        Me.DatumProdejeKomiseDataGridViewTextBoxColumn.Name = "DatumProdejeKomiseDataGridViewTextBoxColumn"
        '
        'DatumVyplaceniKomiseDataGridViewTextBoxColumn
        '
        Me.DatumVyplaceniKomiseDataGridViewTextBoxColumn.DataPropertyName = "DatumVyplaceniKomise"
        Me.DatumVyplaceniKomiseDataGridViewTextBoxColumn.HeaderText = "DatumVyplaceniKomise"
        Me.DatumVyplaceniKomiseDataGridViewTextBoxColumn.Name = "DatumVyplaceniKomiseDataGridViewTextBoxColumn"
        '
        'DadumZruseniKomiseDataGridViewTextBoxColumn
        '
        Me.DadumZruseniKomiseDataGridViewTextBoxColumn.DataPropertyName = "DadumZruseniKomise"
        Me.DadumZruseniKomiseDataGridViewTextBoxColumn.HeaderText = "DadumZruseniKomise"
        Me.DadumZruseniKomiseDataGridViewTextBoxColumn.Name = "DadumZruseniKomiseDataGridViewTextBoxColumn"
        '
        'DatumReklamaceKomiseDataGridViewTextBoxColumn
        '
        Me.DatumReklamaceKomiseDataGridViewTextBoxColumn.DataPropertyName = "DatumReklamaceKomise"
        Me.DatumReklamaceKomiseDataGridViewTextBoxColumn.HeaderText = "DatumReklamaceKomise"
        Me.DatumReklamaceKomiseDataGridViewTextBoxColumn.Name = "DatumReklamaceKomiseDataGridViewTextBoxColumn"
        '
        'DatumPrevoduKomiseDataGridViewTextBoxColumn
        '
        Me.DatumPrevoduKomiseDataGridViewTextBoxColumn.DataPropertyName = "DatumPrevoduKomise"
        Me.DatumPrevoduKomiseDataGridViewTextBoxColumn.HeaderText = "DatumPrevoduKomise"
        Me.DatumPrevoduKomiseDataGridViewTextBoxColumn.Name = "DatumPrevoduKomiseDataGridViewTextBoxColumn"
        '
        'KodSkupinyKomiseDataGridViewTextBoxColumn
        '
        Me.KodSkupinyKomiseDataGridViewTextBoxColumn.DataPropertyName = "KodSkupinyKomise"
        Me.KodSkupinyKomiseDataGridViewTextBoxColumn.HeaderText = "KodSkupinyKomise"
        Me.KodSkupinyKomiseDataGridViewTextBoxColumn.Name = "KodSkupinyKomiseDataGridViewTextBoxColumn"
        '
        'KodAdresareKomiseDataGridViewTextBoxColumn
        '
        Me.KodAdresareKomiseDataGridViewTextBoxColumn.DataPropertyName = "KodAdresareKomise"
        Me.KodAdresareKomiseDataGridViewTextBoxColumn.HeaderText = "KodAdresareKomise"
        Me.KodAdresareKomiseDataGridViewTextBoxColumn.Name = "KodAdresareKomiseDataGridViewTextBoxColumn"
        '
        'PredmetKomiseDataGridViewTextBoxColumn
        '
        Me.PredmetKomiseDataGridViewTextBoxColumn.DataPropertyName = "PredmetKomise"
        Me.PredmetKomiseDataGridViewTextBoxColumn.HeaderText = "PredmetKomise"
        Me.PredmetKomiseDataGridViewTextBoxColumn.Name = "PredmetKomiseDataGridViewTextBoxColumn"
        '
        'PoznamkaKomiseDataGridViewTextBoxColumn
        '
        Me.PoznamkaKomiseDataGridViewTextBoxColumn.DataPropertyName = "PoznamkaKomise"
        Me.PoznamkaKomiseDataGridViewTextBoxColumn.HeaderText = "PoznamkaKomise"
        Me.PoznamkaKomiseDataGridViewTextBoxColumn.Name = "PoznamkaKomiseDataGridViewTextBoxColumn"
        '
        'Poznamka2KomiseDataGridViewTextBoxColumn
        '
        Me.Poznamka2KomiseDataGridViewTextBoxColumn.DataPropertyName = "Poznamka2Komise"
        Me.Poznamka2KomiseDataGridViewTextBoxColumn.HeaderText = "Poznamka2Komise"
        Me.Poznamka2KomiseDataGridViewTextBoxColumn.Name = "Poznamka2KomiseDataGridViewTextBoxColumn"
        '
        'PrislusenstviKomiseDataGridViewTextBoxColumn
        '
        Me.PrislusenstviKomiseDataGridViewTextBoxColumn.DataPropertyName = "PrislusenstviKomise"
        Me.PrislusenstviKomiseDataGridViewTextBoxColumn.HeaderText = "PrislusenstviKomise"
        Me.PrislusenstviKomiseDataGridViewTextBoxColumn.Name = "PrislusenstviKomiseDataGridViewTextBoxColumn"
        '
        'SerioveCisloKomiseDataGridViewTextBoxColumn
        '
        Me.SerioveCisloKomiseDataGridViewTextBoxColumn.DataPropertyName = "SerioveCisloKomise"
        Me.SerioveCisloKomiseDataGridViewTextBoxColumn.HeaderText = "SerioveCisloKomise"
        Me.SerioveCisloKomiseDataGridViewTextBoxColumn.Name = "SerioveCisloKomiseDataGridViewTextBoxColumn"
        '
        'StavKomiseDataGridViewTextBoxColumn
        '
        Me.StavKomiseDataGridViewTextBoxColumn.DataPropertyName = "StavKomise"
        Me.StavKomiseDataGridViewTextBoxColumn.HeaderText = "StavKomise"
        Me.StavKomiseDataGridViewTextBoxColumn.Name = "StavKomiseDataGridViewTextBoxColumn"
        '
        'NakupKomiseDataGridViewTextBoxColumn
        '
        Me.NakupKomiseDataGridViewTextBoxColumn.DataPropertyName = "NakupKomise"
        Me.NakupKomiseDataGridViewTextBoxColumn.HeaderText = "NakupKomise"
        Me.NakupKomiseDataGridViewTextBoxColumn.Name = "NakupKomiseDataGridViewTextBoxColumn"
        '
        'RabatKomiseDataGridViewTextBoxColumn
        '
        Me.RabatKomiseDataGridViewTextBoxColumn.DataPropertyName = "RabatKomise"
        Me.RabatKomiseDataGridViewTextBoxColumn.HeaderText = "RabatKomise"
        Me.RabatKomiseDataGridViewTextBoxColumn.Name = "RabatKomiseDataGridViewTextBoxColumn"
        '
        'ProdejKomiseDataGridViewTextBoxColumn
        '
        Me.ProdejKomiseDataGridViewTextBoxColumn.DataPropertyName = "ProdejKomise"
        Me.ProdejKomiseDataGridViewTextBoxColumn.HeaderText = "ProdejKomise"
        Me.ProdejKomiseDataGridViewTextBoxColumn.Name = "ProdejKomiseDataGridViewTextBoxColumn"
        '
        'DoporucenyKomiseDataGridViewTextBoxColumn
        '
        Me.DoporucenyKomiseDataGridViewTextBoxColumn.DataPropertyName = "DoporucenyKomise"
        Me.DoporucenyKomiseDataGridViewTextBoxColumn.HeaderText = "DoporucenyKomise"
        Me.DoporucenyKomiseDataGridViewTextBoxColumn.Name = "DoporucenyKomiseDataGridViewTextBoxColumn"
        '
        'GramuKomiseDataGridViewTextBoxColumn
        '
        Me.GramuKomiseDataGridViewTextBoxColumn.DataPropertyName = "GramuKomise"
        Me.GramuKomiseDataGridViewTextBoxColumn.HeaderText = "GramuKomise"
        Me.GramuKomiseDataGridViewTextBoxColumn.Name = "GramuKomiseDataGridViewTextBoxColumn"
        '
        'KcZaGramKomiseDataGridViewTextBoxColumn
        '
        Me.KcZaGramKomiseDataGridViewTextBoxColumn.DataPropertyName = "KcZaGramKomise"
        Me.KcZaGramKomiseDataGridViewTextBoxColumn.HeaderText = "KcZaGramKomise"
        Me.KcZaGramKomiseDataGridViewTextBoxColumn.Name = "KcZaGramKomiseDataGridViewTextBoxColumn"
        '
        'RyzostKomiseDataGridViewTextBoxColumn
        '
        Me.RyzostKomiseDataGridViewTextBoxColumn.DataPropertyName = "RyzostKomise"
        Me.RyzostKomiseDataGridViewTextBoxColumn.HeaderText = "RyzostKomise"
        Me.RyzostKomiseDataGridViewTextBoxColumn.Name = "RyzostKomiseDataGridViewTextBoxColumn"
        '
        'OstatniKomiseDataGridViewTextBoxColumn
        '
        Me.OstatniKomiseDataGridViewTextBoxColumn.DataPropertyName = "OstatniKomise"
        Me.OstatniKomiseDataGridViewTextBoxColumn.HeaderText = "OstatniKomise"
        Me.OstatniKomiseDataGridViewTextBoxColumn.Name = "OstatniKomiseDataGridViewTextBoxColumn"
        '
        'PocetKovuKomiseDataGridViewTextBoxColumn
        '
        Me.PocetKovuKomiseDataGridViewTextBoxColumn.DataPropertyName = "PocetKovuKomise"
        Me.PocetKovuKomiseDataGridViewTextBoxColumn.HeaderText = "PocetKovuKomise"
        Me.PocetKovuKomiseDataGridViewTextBoxColumn.Name = "PocetKovuKomiseDataGridViewTextBoxColumn"
        '
        'UctovalKomiseDataGridViewTextBoxColumn
        '
        Me.UctovalKomiseDataGridViewTextBoxColumn.DataPropertyName = "UctovalKomise"
        Me.UctovalKomiseDataGridViewTextBoxColumn.HeaderText = "UctovalKomise"
        Me.UctovalKomiseDataGridViewTextBoxColumn.Name = "UctovalKomiseDataGridViewTextBoxColumn"
        '
        'DnuKomiseDataGridViewTextBoxColumn
        '
        Me.DnuKomiseDataGridViewTextBoxColumn.DataPropertyName = "DnuKomise"
        Me.DnuKomiseDataGridViewTextBoxColumn.HeaderText = "DnuKomise"
        Me.DnuKomiseDataGridViewTextBoxColumn.Name = "DnuKomiseDataGridViewTextBoxColumn"
        '
        'VIPKomiseDataGridViewTextBoxColumn
        '
        Me.VIPKomiseDataGridViewTextBoxColumn.DataPropertyName = "VIPKomise"
        Me.VIPKomiseDataGridViewTextBoxColumn.HeaderText = "VIPKomise"
        Me.VIPKomiseDataGridViewTextBoxColumn.Name = "VIPKomiseDataGridViewTextBoxColumn"
        '
        'KomiseImportBindingSource
        '
        Me.KomiseImportBindingSource.DataMember = "KomiseImport"
        Me.KomiseImportBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Button8)
        Me.Panel4.Controls.Add(Me.TextBox3)
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Controls.Add(Me.Button10)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1085, 66)
        Me.Panel4.TabIndex = 5
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.Control
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button8.Location = New System.Drawing.Point(472, 17)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(65, 30)
        Me.Button8.TabIndex = 1483
        Me.Button8.Text = "Ulož"
        Me.Button8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button8.UseVisualStyleBackColor = False
        '
        'TextBox3
        '
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(149, 23)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(317, 20)
        Me.TextBox3.TabIndex = 1482
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.Control
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button9.Location = New System.Drawing.Point(12, 17)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(60, 30)
        Me.Button9.TabIndex = 1480
        Me.Button9.Text = "Vyber"
        Me.Button9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button10.Location = New System.Drawing.Point(78, 17)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(65, 30)
        Me.Button10.TabIndex = 1481
        Me.Button10.Text = "Načti"
        Me.Button10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button10.UseVisualStyleBackColor = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.DataGridView7)
        Me.TabPage5.Controls.Add(Me.DataGridView8)
        Me.TabPage5.Controls.Add(Me.Panel5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1085, 756)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Maloobchod"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'DataGridView7
        '
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView7.Location = New System.Drawing.Point(0, 431)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.Size = New System.Drawing.Size(1085, 329)
        Me.DataGridView7.TabIndex = 6
        '
        'DataGridView8
        '
        Me.DataGridView8.AutoGenerateColumns = False
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDMalDataGridViewTextBoxColumn, Me.DatumNakupuMalDataGridViewTextBoxColumn, Me.DatumProdejeMalDataGridViewTextBoxColumn, Me.DatumZruseniMalDataGridViewTextBoxColumn, Me.PredmetMalDataGridViewTextBoxColumn, Me.PoznamkaMalDataGridViewTextBoxColumn, Me.Poznamka2MalDataGridViewTextBoxColumn, Me.StavMalDataGridViewTextBoxColumn, Me.KodSkupinyMalDataGridViewTextBoxColumn, Me.KodDodavateleMalDataGridViewTextBoxColumn, Me.FaCisloMalDataGridViewTextBoxColumn, Me.UctovalMalDataGridViewTextBoxColumn, Me.DokladMalDataGridViewTextBoxColumn, Me.NakupMalBezDPHDataGridViewTextBoxColumn, Me.NakupMalDPHDataGridViewTextBoxColumn, Me.NakupMalSDPHDataGridViewTextBoxColumn, Me.NakupMalBezDPHcDataGridViewTextBoxColumn, Me.NakupMalDPHcDataGridViewTextBoxColumn, Me.NakupMalSDPHcDataGridViewTextBoxColumn, Me.KusuMalDataGridViewTextBoxColumn, Me.ProdejMalBezDPHDataGridViewTextBoxColumn, Me.ProdejMalDPHDataGridViewTextBoxColumn, Me.ProdejMalSPDHDataGridViewTextBoxColumn, Me.ProdejMalBezDPHcDataGridViewTextBoxColumn, Me.ProdejMalDPHcDataGridViewTextBoxColumn, Me.ProdejMalSDPHcDataGridViewTextBoxColumn, Me.DokladMalNakupDataGridViewTextBoxColumn})
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.DataSource = Me.MaloobchodImportBindingSource
        Me.DataGridView8.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView8.Location = New System.Drawing.Point(0, 66)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.Size = New System.Drawing.Size(1085, 365)
        Me.DataGridView8.TabIndex = 4
        '
        'IDMalDataGridViewTextBoxColumn
        '
        Me.IDMalDataGridViewTextBoxColumn.DataPropertyName = "ID-Mal"
        Me.IDMalDataGridViewTextBoxColumn.HeaderText = "ID-Mal"
        Me.IDMalDataGridViewTextBoxColumn.Name = "IDMalDataGridViewTextBoxColumn"
        '
        'DatumNakupuMalDataGridViewTextBoxColumn
        '
        Me.DatumNakupuMalDataGridViewTextBoxColumn.DataPropertyName = "DatumNakupuMal"
        Me.DatumNakupuMalDataGridViewTextBoxColumn.HeaderText = "DatumNakupuMal"
        Me.DatumNakupuMalDataGridViewTextBoxColumn.Name = "DatumNakupuMalDataGridViewTextBoxColumn"
        '
        'DatumProdejeMalDataGridViewTextBoxColumn
        '
        Me.DatumProdejeMalDataGridViewTextBoxColumn.DataPropertyName = "DatumProdejeMal"
        Me.DatumProdejeMalDataGridViewTextBoxColumn.HeaderText = "DatumProdejeMal"
        Me.DatumProdejeMalDataGridViewTextBoxColumn.Name = "DatumProdejeMalDataGridViewTextBoxColumn"
        '
        'DatumZruseniMalDataGridViewTextBoxColumn
        '
        Me.DatumZruseniMalDataGridViewTextBoxColumn.DataPropertyName = "DatumZruseniMal"
        Me.DatumZruseniMalDataGridViewTextBoxColumn.HeaderText = "DatumZruseniMal"
        Me.DatumZruseniMalDataGridViewTextBoxColumn.Name = "DatumZruseniMalDataGridViewTextBoxColumn"
        '
        'PredmetMalDataGridViewTextBoxColumn
        '
        Me.PredmetMalDataGridViewTextBoxColumn.DataPropertyName = "PredmetMal"
        Me.PredmetMalDataGridViewTextBoxColumn.HeaderText = "PredmetMal"
        Me.PredmetMalDataGridViewTextBoxColumn.Name = "PredmetMalDataGridViewTextBoxColumn"
        '
        'PoznamkaMalDataGridViewTextBoxColumn
        '
        Me.PoznamkaMalDataGridViewTextBoxColumn.DataPropertyName = "PoznamkaMal"
        Me.PoznamkaMalDataGridViewTextBoxColumn.HeaderText = "PoznamkaMal"
        Me.PoznamkaMalDataGridViewTextBoxColumn.Name = "PoznamkaMalDataGridViewTextBoxColumn"
        '
        'Poznamka2MalDataGridViewTextBoxColumn
        '
        Me.Poznamka2MalDataGridViewTextBoxColumn.DataPropertyName = "Poznamka2Mal"
        Me.Poznamka2MalDataGridViewTextBoxColumn.HeaderText = "Poznamka2Mal"
        Me.Poznamka2MalDataGridViewTextBoxColumn.Name = "Poznamka2MalDataGridViewTextBoxColumn"
        '
        'StavMalDataGridViewTextBoxColumn
        '
        Me.StavMalDataGridViewTextBoxColumn.DataPropertyName = "StavMal"
        Me.StavMalDataGridViewTextBoxColumn.HeaderText = "StavMal"
        Me.StavMalDataGridViewTextBoxColumn.Name = "StavMalDataGridViewTextBoxColumn"
        '
        'KodSkupinyMalDataGridViewTextBoxColumn
        '
        Me.KodSkupinyMalDataGridViewTextBoxColumn.DataPropertyName = "KodSkupinyMal"
        Me.KodSkupinyMalDataGridViewTextBoxColumn.HeaderText = "KodSkupinyMal"
        Me.KodSkupinyMalDataGridViewTextBoxColumn.Name = "KodSkupinyMalDataGridViewTextBoxColumn"
        '
        'KodDodavateleMalDataGridViewTextBoxColumn
        '
        Me.KodDodavateleMalDataGridViewTextBoxColumn.DataPropertyName = "KodDodavateleMal"
        Me.KodDodavateleMalDataGridViewTextBoxColumn.HeaderText = "KodDodavateleMal"
        Me.KodDodavateleMalDataGridViewTextBoxColumn.Name = "KodDodavateleMalDataGridViewTextBoxColumn"
        '
        'FaCisloMalDataGridViewTextBoxColumn
        '
        Me.FaCisloMalDataGridViewTextBoxColumn.DataPropertyName = "FaCisloMal"
        Me.FaCisloMalDataGridViewTextBoxColumn.HeaderText = "FaCisloMal"
        Me.FaCisloMalDataGridViewTextBoxColumn.Name = "FaCisloMalDataGridViewTextBoxColumn"
        '
        'UctovalMalDataGridViewTextBoxColumn
        '
        Me.UctovalMalDataGridViewTextBoxColumn.DataPropertyName = "UctovalMal"
        Me.UctovalMalDataGridViewTextBoxColumn.HeaderText = "UctovalMal"
        Me.UctovalMalDataGridViewTextBoxColumn.Name = "UctovalMalDataGridViewTextBoxColumn"
        '
        'DokladMalDataGridViewTextBoxColumn
        '
        Me.DokladMalDataGridViewTextBoxColumn.DataPropertyName = "DokladMal"
        Me.DokladMalDataGridViewTextBoxColumn.HeaderText = "DokladMal"
        Me.DokladMalDataGridViewTextBoxColumn.Name = "DokladMalDataGridViewTextBoxColumn"
        '
        'NakupMalBezDPHDataGridViewTextBoxColumn
        '
        Me.NakupMalBezDPHDataGridViewTextBoxColumn.DataPropertyName = "NakupMalBezDPH"
        Me.NakupMalBezDPHDataGridViewTextBoxColumn.HeaderText = "NakupMalBezDPH"
        Me.NakupMalBezDPHDataGridViewTextBoxColumn.Name = "NakupMalBezDPHDataGridViewTextBoxColumn"
        '
        'NakupMalDPHDataGridViewTextBoxColumn
        '
        Me.NakupMalDPHDataGridViewTextBoxColumn.DataPropertyName = "NakupMalDPH"
        Me.NakupMalDPHDataGridViewTextBoxColumn.HeaderText = "NakupMalDPH"
        Me.NakupMalDPHDataGridViewTextBoxColumn.Name = "NakupMalDPHDataGridViewTextBoxColumn"
        '
        'NakupMalSDPHDataGridViewTextBoxColumn
        '
        Me.NakupMalSDPHDataGridViewTextBoxColumn.DataPropertyName = "NakupMalSDPH"
        Me.NakupMalSDPHDataGridViewTextBoxColumn.HeaderText = "NakupMalSDPH"
        Me.NakupMalSDPHDataGridViewTextBoxColumn.Name = "NakupMalSDPHDataGridViewTextBoxColumn"
        '
        'NakupMalBezDPHcDataGridViewTextBoxColumn
        '
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn.DataPropertyName = "NakupMalBezDPHc"
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn.HeaderText = "NakupMalBezDPHc"
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn.Name = "NakupMalBezDPHcDataGridViewTextBoxColumn"
        '
        'NakupMalDPHcDataGridViewTextBoxColumn
        '
        Me.NakupMalDPHcDataGridViewTextBoxColumn.DataPropertyName = "NakupMalDPHc"
        Me.NakupMalDPHcDataGridViewTextBoxColumn.HeaderText = "NakupMalDPHc"
        Me.NakupMalDPHcDataGridViewTextBoxColumn.Name = "NakupMalDPHcDataGridViewTextBoxColumn"
        '
        'NakupMalSDPHcDataGridViewTextBoxColumn
        '
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.DataPropertyName = "NakupMalSDPHc"
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.HeaderText = "NakupMalSDPHc"
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.Name = "NakupMalSDPHcDataGridViewTextBoxColumn"
        '
        'KusuMalDataGridViewTextBoxColumn
        '
        Me.KusuMalDataGridViewTextBoxColumn.DataPropertyName = "KusuMal"
        Me.KusuMalDataGridViewTextBoxColumn.HeaderText = "KusuMal"
        Me.KusuMalDataGridViewTextBoxColumn.Name = "KusuMalDataGridViewTextBoxColumn"
        '
        'ProdejMalBezDPHDataGridViewTextBoxColumn
        '
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalBezDPH"
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn.HeaderText = "ProdejMalBezDPH"
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn.Name = "ProdejMalBezDPHDataGridViewTextBoxColumn"
        '
        'ProdejMalDPHDataGridViewTextBoxColumn
        '
        Me.ProdejMalDPHDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalDPH"
        Me.ProdejMalDPHDataGridViewTextBoxColumn.HeaderText = "ProdejMalDPH"
        Me.ProdejMalDPHDataGridViewTextBoxColumn.Name = "ProdejMalDPHDataGridViewTextBoxColumn"
        '
        'ProdejMalSPDHDataGridViewTextBoxColumn
        '
        Me.ProdejMalSPDHDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalSPDH"
        Me.ProdejMalSPDHDataGridViewTextBoxColumn.HeaderText = "ProdejMalSPDH"
        Me.ProdejMalSPDHDataGridViewTextBoxColumn.Name = "ProdejMalSPDHDataGridViewTextBoxColumn"
        '
        'ProdejMalBezDPHcDataGridViewTextBoxColumn
        '
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalBezDPHc"
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn.HeaderText = "ProdejMalBezDPHc"
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn.Name = "ProdejMalBezDPHcDataGridViewTextBoxColumn"
        '
        'ProdejMalDPHcDataGridViewTextBoxColumn
        '
        Me.ProdejMalDPHcDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalDPHc"
        Me.ProdejMalDPHcDataGridViewTextBoxColumn.HeaderText = "ProdejMalDPHc"
        Me.ProdejMalDPHcDataGridViewTextBoxColumn.Name = "ProdejMalDPHcDataGridViewTextBoxColumn"
        '
        'ProdejMalSDPHcDataGridViewTextBoxColumn
        '
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalSDPHc"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.HeaderText = "ProdejMalSDPHc"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.Name = "ProdejMalSDPHcDataGridViewTextBoxColumn"
        '
        'DokladMalNakupDataGridViewTextBoxColumn
        '
        Me.DokladMalNakupDataGridViewTextBoxColumn.DataPropertyName = "DokladMalNakup"
        Me.DokladMalNakupDataGridViewTextBoxColumn.HeaderText = "DokladMalNakup"
        Me.DokladMalNakupDataGridViewTextBoxColumn.Name = "DokladMalNakupDataGridViewTextBoxColumn"
        '
        'MaloobchodImportBindingSource
        '
        Me.MaloobchodImportBindingSource.DataMember = "MaloobchodImport"
        Me.MaloobchodImportBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Button11)
        Me.Panel5.Controls.Add(Me.TextBox4)
        Me.Panel5.Controls.Add(Me.Button12)
        Me.Panel5.Controls.Add(Me.Button13)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1085, 66)
        Me.Panel5.TabIndex = 5
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button11.Location = New System.Drawing.Point(472, 17)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(65, 30)
        Me.Button11.TabIndex = 1483
        Me.Button11.Text = "Ulož"
        Me.Button11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button11.UseVisualStyleBackColor = False
        '
        'TextBox4
        '
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(149, 23)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(317, 20)
        Me.TextBox4.TabIndex = 1482
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button12.Location = New System.Drawing.Point(12, 17)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(60, 30)
        Me.Button12.TabIndex = 1480
        Me.Button12.Text = "Vyber"
        Me.Button12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button13.Location = New System.Drawing.Point(78, 17)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(65, 30)
        Me.Button13.TabIndex = 1481
        Me.Button13.Text = "Načti"
        Me.Button13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button13.UseVisualStyleBackColor = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.DataGridView9)
        Me.TabPage6.Controls.Add(Me.DataGridView10)
        Me.TabPage6.Controls.Add(Me.Panel6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1085, 756)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Pokladna"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'DataGridView9
        '
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView9.Location = New System.Drawing.Point(0, 431)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.Size = New System.Drawing.Size(1085, 329)
        Me.DataGridView9.TabIndex = 9
        '
        'DataGridView10
        '
        Me.DataGridView10.AutoGenerateColumns = False
        Me.DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDPokladnyDataGridViewTextBoxColumn, Me.TypPlatbyPokladnaDataGridViewTextBoxColumn, Me.CisloDokladuPokladnaDataGridViewTextBoxColumn, Me.CisloSmluvPokladnaDataGridViewTextBoxColumn, Me.DatumZaplaceniPokladnaDataGridViewTextBoxColumn, Me.CastkaPokladnaDataGridViewTextBoxColumn, Me.NaPokladnePokladnaDataGridViewTextBoxColumn, Me.PoznamkaPokladnaDataGridViewTextBoxColumn, Me.UctovalPokladnaDataGridViewTextBoxColumn, Me.StavPokladnaDataGridViewTextBoxColumn})
        Me.DataGridView10.AllowUserToAddRows = False
        Me.DataGridView10.DataSource = Me.PokladnaImportBindingSource
        Me.DataGridView10.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView10.Location = New System.Drawing.Point(0, 66)
        Me.DataGridView10.Name = "DataGridView10"
        Me.DataGridView10.Size = New System.Drawing.Size(1085, 365)
        Me.DataGridView10.TabIndex = 7
        '
        'IDPokladnyDataGridViewTextBoxColumn
        '
        Me.IDPokladnyDataGridViewTextBoxColumn.DataPropertyName = "ID-Pokladny"
        Me.IDPokladnyDataGridViewTextBoxColumn.HeaderText = "ID-Pokladny"
        Me.IDPokladnyDataGridViewTextBoxColumn.Name = "IDPokladnyDataGridViewTextBoxColumn"
        '
        'TypPlatbyPokladnaDataGridViewTextBoxColumn
        '
        Me.TypPlatbyPokladnaDataGridViewTextBoxColumn.DataPropertyName = "TypPlatbyPokladna"
        Me.TypPlatbyPokladnaDataGridViewTextBoxColumn.HeaderText = "TypPlatbyPokladna"
        Me.TypPlatbyPokladnaDataGridViewTextBoxColumn.Name = "TypPlatbyPokladnaDataGridViewTextBoxColumn"
        '
        'CisloDokladuPokladnaDataGridViewTextBoxColumn
        '
        Me.CisloDokladuPokladnaDataGridViewTextBoxColumn.DataPropertyName = "CisloDokladuPokladna"
        Me.CisloDokladuPokladnaDataGridViewTextBoxColumn.HeaderText = "CisloDokladuPokladna"
        Me.CisloDokladuPokladnaDataGridViewTextBoxColumn.Name = "CisloDokladuPokladnaDataGridViewTextBoxColumn"
        '
        'CisloSmluvPokladnaDataGridViewTextBoxColumn
        '
        Me.CisloSmluvPokladnaDataGridViewTextBoxColumn.DataPropertyName = "CisloSmluvPokladna"
        Me.CisloSmluvPokladnaDataGridViewTextBoxColumn.HeaderText = "CisloSmluvPokladna"
        Me.CisloSmluvPokladnaDataGridViewTextBoxColumn.Name = "CisloSmluvPokladnaDataGridViewTextBoxColumn"
        '
        'DatumZaplaceniPokladnaDataGridViewTextBoxColumn
        '
        Me.DatumZaplaceniPokladnaDataGridViewTextBoxColumn.DataPropertyName = "DatumZaplaceniPokladna"
        Me.DatumZaplaceniPokladnaDataGridViewTextBoxColumn.HeaderText = "DatumZaplaceniPokladna"
        Me.DatumZaplaceniPokladnaDataGridViewTextBoxColumn.Name = "DatumZaplaceniPokladnaDataGridViewTextBoxColumn"
        '
        'CastkaPokladnaDataGridViewTextBoxColumn
        '
        Me.CastkaPokladnaDataGridViewTextBoxColumn.DataPropertyName = "CastkaPokladna"
        Me.CastkaPokladnaDataGridViewTextBoxColumn.HeaderText = "CastkaPokladna"
        Me.CastkaPokladnaDataGridViewTextBoxColumn.Name = "CastkaPokladnaDataGridViewTextBoxColumn"
        '
        'NaPokladnePokladnaDataGridViewTextBoxColumn
        '
        Me.NaPokladnePokladnaDataGridViewTextBoxColumn.DataPropertyName = "NaPokladnePokladna"
        Me.NaPokladnePokladnaDataGridViewTextBoxColumn.HeaderText = "NaPokladnePokladna"
        Me.NaPokladnePokladnaDataGridViewTextBoxColumn.Name = "NaPokladnePokladnaDataGridViewTextBoxColumn"
        '
        'PoznamkaPokladnaDataGridViewTextBoxColumn
        '
        Me.PoznamkaPokladnaDataGridViewTextBoxColumn.DataPropertyName = "PoznamkaPokladna"
        Me.PoznamkaPokladnaDataGridViewTextBoxColumn.HeaderText = "PoznamkaPokladna"
        Me.PoznamkaPokladnaDataGridViewTextBoxColumn.Name = "PoznamkaPokladnaDataGridViewTextBoxColumn"
        '
        'UctovalPokladnaDataGridViewTextBoxColumn
        '
        Me.UctovalPokladnaDataGridViewTextBoxColumn.DataPropertyName = "UctovalPokladna"
        Me.UctovalPokladnaDataGridViewTextBoxColumn.HeaderText = "UctovalPokladna"
        Me.UctovalPokladnaDataGridViewTextBoxColumn.Name = "UctovalPokladnaDataGridViewTextBoxColumn"
        '
        'StavPokladnaDataGridViewTextBoxColumn
        '
        Me.StavPokladnaDataGridViewTextBoxColumn.DataPropertyName = "StavPokladna"
        Me.StavPokladnaDataGridViewTextBoxColumn.HeaderText = "StavPokladna"
        Me.StavPokladnaDataGridViewTextBoxColumn.Name = "StavPokladnaDataGridViewTextBoxColumn"
        '
        'PokladnaImportBindingSource
        '
        Me.PokladnaImportBindingSource.DataMember = "PokladnaImport"
        Me.PokladnaImportBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Button14)
        Me.Panel6.Controls.Add(Me.TextBox5)
        Me.Panel6.Controls.Add(Me.Button15)
        Me.Panel6.Controls.Add(Me.Button16)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1085, 66)
        Me.Panel6.TabIndex = 8
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button14.Location = New System.Drawing.Point(472, 17)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(65, 30)
        Me.Button14.TabIndex = 1483
        Me.Button14.Text = "Ulož"
        Me.Button14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button14.UseVisualStyleBackColor = False
        '
        'TextBox5
        '
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(149, 23)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(317, 20)
        Me.TextBox5.TabIndex = 1482
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button15.Location = New System.Drawing.Point(12, 17)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(60, 30)
        Me.Button15.TabIndex = 1480
        Me.Button15.Text = "Vyber"
        Me.Button15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button16.Location = New System.Drawing.Point(78, 17)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(65, 30)
        Me.Button16.TabIndex = 1481
        Me.Button16.Text = "Načti"
        Me.Button16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button16.UseVisualStyleBackColor = False
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.DataGridView11)
        Me.TabPage7.Controls.Add(Me.DataGridView12)
        Me.TabPage7.Controls.Add(Me.Panel7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1085, 756)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Dochazka"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'DataGridView11
        '
        Me.DataGridView11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView11.Location = New System.Drawing.Point(0, 431)
        Me.DataGridView11.Name = "DataGridView11"
        Me.DataGridView11.Size = New System.Drawing.Size(1085, 329)
        Me.DataGridView11.TabIndex = 16
        '
        'DataGridView12
        '
        Me.DataGridView12.AutoGenerateColumns = False
        Me.DataGridView12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDochazkyDataGridViewTextBoxColumn, Me.JmenoDataGridViewTextBoxColumn, Me.ZacatekDataGridViewTextBoxColumn, Me.KonecDataGridViewTextBoxColumn, Me.HodinDataGridViewTextBoxColumn, Me.MinutyDataGridViewTextBoxColumn})
        Me.DataGridView12.AllowUserToAddRows = False
        Me.DataGridView12.DataSource = Me.DochazkaImportBindingSource
        Me.DataGridView12.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView12.Location = New System.Drawing.Point(0, 66)
        Me.DataGridView12.Name = "DataGridView12"
        Me.DataGridView12.Size = New System.Drawing.Size(1085, 365)
        Me.DataGridView12.TabIndex = 15
        '
        'IDDochazkyDataGridViewTextBoxColumn
        '
        Me.IDDochazkyDataGridViewTextBoxColumn.DataPropertyName = "ID-Dochazky"
        Me.IDDochazkyDataGridViewTextBoxColumn.HeaderText = "ID-Dochazky"
        Me.IDDochazkyDataGridViewTextBoxColumn.Name = "IDDochazkyDataGridViewTextBoxColumn"
        Me.IDDochazkyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JmenoDataGridViewTextBoxColumn
        '
        Me.JmenoDataGridViewTextBoxColumn.DataPropertyName = "Jmeno"
        Me.JmenoDataGridViewTextBoxColumn.HeaderText = "Jmeno"
        Me.JmenoDataGridViewTextBoxColumn.Name = "JmenoDataGridViewTextBoxColumn"
        '
        'ZacatekDataGridViewTextBoxColumn
        '
        Me.ZacatekDataGridViewTextBoxColumn.DataPropertyName = "Zacatek"
        Me.ZacatekDataGridViewTextBoxColumn.HeaderText = "Zacatek"
        Me.ZacatekDataGridViewTextBoxColumn.Name = "ZacatekDataGridViewTextBoxColumn"
        '
        'KonecDataGridViewTextBoxColumn
        '
        Me.KonecDataGridViewTextBoxColumn.DataPropertyName = "Konec"
        Me.KonecDataGridViewTextBoxColumn.HeaderText = "Konec"
        Me.KonecDataGridViewTextBoxColumn.Name = "KonecDataGridViewTextBoxColumn"
        '
        'HodinDataGridViewTextBoxColumn
        '
        Me.HodinDataGridViewTextBoxColumn.DataPropertyName = "Hodin"
        Me.HodinDataGridViewTextBoxColumn.HeaderText = "Hodin"
        Me.HodinDataGridViewTextBoxColumn.Name = "HodinDataGridViewTextBoxColumn"
        '
        'MinutyDataGridViewTextBoxColumn
        '
        Me.MinutyDataGridViewTextBoxColumn.DataPropertyName = "Minuty"
        Me.MinutyDataGridViewTextBoxColumn.HeaderText = "Minuty"
        Me.MinutyDataGridViewTextBoxColumn.Name = "MinutyDataGridViewTextBoxColumn"
        '
        'DochazkaImportBindingSource
        '
        Me.DochazkaImportBindingSource.DataMember = "DochazkaImport"
        Me.DochazkaImportBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Button17)
        Me.Panel7.Controls.Add(Me.TextBox6)
        Me.Panel7.Controls.Add(Me.Button18)
        Me.Panel7.Controls.Add(Me.Button19)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1085, 66)
        Me.Panel7.TabIndex = 14
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button17.Location = New System.Drawing.Point(472, 17)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(65, 30)
        Me.Button17.TabIndex = 1483
        Me.Button17.Text = "Ulož"
        Me.Button17.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button17.UseVisualStyleBackColor = False
        '
        'TextBox6
        '
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(149, 23)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(317, 20)
        Me.TextBox6.TabIndex = 1482
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.Control
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button18.Location = New System.Drawing.Point(12, 17)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(60, 30)
        Me.Button18.TabIndex = 1480
        Me.Button18.Text = "Vyber"
        Me.Button18.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button19.Location = New System.Drawing.Point(78, 17)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(65, 30)
        Me.Button19.TabIndex = 1481
        Me.Button19.Text = "Načti"
        Me.Button19.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button19.UseVisualStyleBackColor = False
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1085, 756)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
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
        'DochazkaImport2BindingSource
        '
        Me.DochazkaImport2BindingSource.DataMember = "DochazkaImport2"
        Me.DochazkaImport2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'DochazkaImport2TableAdapter
        '
        Me.DochazkaImport2TableAdapter.ClearBeforeFill = True
        '
        'ZastavarnaImport2TableAdapter
        '
        Me.ZastavarnaImport2TableAdapter.ClearBeforeFill = True
        '
        'ZastavarnaImport2BindingSource
        '
        Me.ZastavarnaImport2BindingSource.DataMember = "ZastavarnaImport2"
        Me.ZastavarnaImport2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodSkladBindingSource
        '
        Me.MaloobchodSkladBindingSource.DataMember = "MaloobchodSklad"
        Me.MaloobchodSkladBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodSkladTableAdapter
        '
        Me.MaloobchodSkladTableAdapter.ClearBeforeFill = True
        '
        'ZastvarnaVysledky11BindingSource
        '
        Me.ZastvarnaVysledky11BindingSource.DataMember = "ZastvarnaVysledky11"
        Me.ZastvarnaVysledky11BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastvarnaVysledky11TableAdapter
        '
        Me.ZastvarnaVysledky11TableAdapter.ClearBeforeFill = True
        '
        'Import
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1093, 782)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Import"
        Me.Text = "Import"
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaImportDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgViewSample, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Adresar1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VaPImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomiseImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PokladnaImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.DataGridView11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DochazkaImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.DochazkaImport2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaImport2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodSkladBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastvarnaVysledky11BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
