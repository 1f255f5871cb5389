Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("_MyDatabase_1DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableOpravneni As OpravneniDataTable
    
    Private tableNastaveni As NastaveniDataTable
    
    Private tableAdresar As AdresarDataTable
    
    Private tableZastavarna As ZastavarnaDataTable
    
    Private tableZastavarna1 As Zastavarna1DataTable
    
    Private tableInfoFy As InfoFyDataTable
    
    Private tablePokladna As PokladnaDataTable
    
    Private tableSkupiny As SkupinyDataTable
    
    Private tablePokladnaPoznamky As PokladnaPoznamkyDataTable
    
    Private tableZastavarnaPredmet As ZastavarnaPredmetDataTable
    
    Private tableDnuZastavy As DnuZastavyDataTable
    
    Private tableZastavarna2 As Zastavarna2DataTable
    
    Private tableZastavarnaSoucet As ZastavarnaSoucetDataTable
    
    Private tableZakaznikSoucty As ZakaznikSouctyDataTable
    
    Private tableZastavarnaDetail As ZastavarnaDetailDataTable
    
    Private tableDnuZastavy1 As DnuZastavy1DataTable
    
    Private _tableID_Cisla As _ID_CislaDataTable
    
    Private tableZastavarnaKopie As ZastavarnaKopieDataTable
    
    Private tableVaP As VaPDataTable
    
    Private tableVaP1 As VaP1DataTable
    
    Private tableVaP2 As VaP2DataTable
    
    Private tableVaPPredmet As VaPPredmetDataTable
    
    Private tableVaPDetail As VaPDetailDataTable
    
    Private tableVaPSoucet As VaPSoucetDataTable
    
    Private tableKomise As KomiseDataTable
    
    Private tableKomise1 As Komise1DataTable
    
    Private tableKomise2 As Komise2DataTable
    
    Private tableKomisePredmet As KomisePredmetDataTable
    
    Private tableKomiseSoucet As KomiseSoucetDataTable
    
    Private tableKomiseDetail As KomiseDetailDataTable
    
    Private tableMaloobchod As MaloobchodDataTable
    
    Private tableMaloobchod1 As Maloobchod1DataTable
    
    Private tableMaloobchodPredmet As MaloobchodPredmetDataTable
    
    Private tableMaloobchodKosik As MaloobchodKosikDataTable
    
    Private tableMaloobchodKosik1 As MaloobchodKosik1DataTable
    
    Private tableMaloobchodSkupiny As MaloobchodSkupinyDataTable
    
    Private tableIDZastavarna1 As IDZastavarna1DataTable
    
    Private tableIDAdresar1 As IDAdresar1DataTable
    
    Private tableIDPokladny1 As IDPokladny1DataTable
    
    Private tableIDVaP1 As IDVaP1DataTable
    
    Private tableIDKomise1 As IDKomise1DataTable
    
    Private tableIDMal1 As IDMal1DataTable
    
    Private tableMaloobchodNahled As MaloobchodNahledDataTable
    
    Private tableMaloobchodNahledSum As MaloobchodNahledSumDataTable
    
    Private tableMaloobchod1Sum As Maloobchod1SumDataTable
    
    Private tableMaloobchodZrusit As MaloobchodZrusitDataTable
    
    Private tableMaloobchodNovy As MaloobchodNovyDataTable
    
    Private tableMaloobchodNovySum As MaloobchodNovySumDataTable
    
    Private tableMaloobchodDodavatele As MaloobchodDodavateleDataTable
    
    Private tableMaloobchodSkupiny1 As MaloobchodSkupiny1DataTable
    
    Private tableMaloobchodPredmet2 As MaloobchodPredmet2DataTable
    
    Private tableZastavarnaPropad As ZastavarnaPropadDataTable
    
    Private tableZastavarnaPrevodVaP As ZastavarnaPrevodVaPDataTable
    
    Private tableDochazka As DochazkaDataTable
    
    Private tableDochazka1 As Dochazka1DataTable
    
    Private tableDochazka2 As Dochazka2DataTable
    
    Private tableZastavarnaKovy As ZastavarnaKovyDataTable
    
    Private tableVaPKovy As VaPKovyDataTable
    
    Private tableKomiseKovy As KomiseKovyDataTable
    
    Private tableZastavarnaKovy1 As ZastavarnaKovy1DataTable
    
    Private tableZastavarnaKovy2 As ZastavarnaKovy2DataTable
    
    Private tableVaPKovy1 As VaPKovy1DataTable
    
    Private tableVaPKovy2 As VaPKovy2DataTable
    
    Private tableKomiseKovy1 As KomiseKovy1DataTable
    
    Private tableKomiseKovy2 As KomiseKovy2DataTable
    
    Private tableZastavarnaKovy3 As ZastavarnaKovy3DataTable
    
    Private tableVaPKovy3 As VaPKovy3DataTable
    
    Private tableKomiseKovy3 As KomiseKovy3DataTable
    
    Private tableZastvarnaVysledky As ZastvarnaVysledkyDataTable
    
    Private tableZastvarnaVysledky1 As ZastvarnaVysledky1DataTable
    
    Private tableVaPVysledky As VaPVysledkyDataTable
    
    Private tableVaPVysledky1 As VaPVysledky1DataTable
    
    Private tableKomiseVysledky As KomiseVysledkyDataTable
    
    Private tableKomiseVysledky1 As KomiseVysledky1DataTable
    
    Private tableMaloobchodVysledky As MaloobchodVysledkyDataTable
    
    Private tableMaloobchodVysledky1 As MaloobchodVysledky1DataTable
    
    Private tableSluzbySoupis As SluzbySoupisDataTable
    
    Private tableSluzbyKosik As SluzbyKosikDataTable
    
    Private tableSluzby As SluzbyDataTable
    
    Private tableSluzbySoupis1 As SluzbySoupis1DataTable
    
    Private tableSluzbyKosik1 As SluzbyKosik1DataTable
    
    Private tableSluzby1 As Sluzby1DataTable
    
    Private tableSluzby2 As Sluzby2DataTable
    
    Private tableSluzbySoupis2 As SluzbySoupis2DataTable
    
    Private tableSluzbySoupis3 As SluzbySoupis3DataTable
    
    Private tablePokladna1 As Pokladna1DataTable
    
    Private tableZastavarnaImport As ZastavarnaImportDataTable
    
    Private tableAdresar1 As Adresar1DataTable
    
    Private tableVaPImport As VaPImportDataTable
    
    Private tableKomiseImport As KomiseImportDataTable
    
    Private tablePokladnaImport As PokladnaImportDataTable
    
    Private tableMaloobchodImport As MaloobchodImportDataTable
    
    Private tableDnuZastavyVIP1 As DnuZastavyVIP1DataTable
    
    Private tableDnuZastavyVIP As DnuZastavyVIPDataTable
    
    Private tableDochazkaImport As DochazkaImportDataTable
    
    Private tableDochazkaImport2 As DochazkaImport2DataTable
    
    Private tableZastavarnaImport2 As ZastavarnaImport2DataTable
    
    Private tableHodnoceni As HodnoceniDataTable
    
    Private tableMaloobchodDodavatele1 As MaloobchodDodavatele1DataTable
    
    Private tableMaloobchodSkupinyID As MaloobchodSkupinyIDDataTable
    
    Private tableSluzbySoupisID As SluzbySoupisIDDataTable
    
    Private tablePrehratDatabazi As PrehratDatabaziDataTable
    
    Private tablePrehratDatabazi1 As PrehratDatabazi1DataTable
    
    Private tableMaloobchodPredmet3 As MaloobchodPredmet3DataTable
    
    Private tableMaloobchod2 As Maloobchod2DataTable
    
    Private tableMaloobchodSkladem As MaloobchodSklademDataTable
    
    Private tableMaloobchodSkladem1 As MaloobchodSkladem1DataTable
    
    Private tableMaloobchodProdej As MaloobchodProdejDataTable
    
    Private tableMaloobchodProdej1 As MaloobchodProdej1DataTable
    
    Private tableMaloobchodFaktura As MaloobchodFakturaDataTable
    
    Private tableMaloobchodFaktura1 As MaloobchodFaktura1DataTable
    
    Private tableZastavarnaSmlTyp As ZastavarnaSmlTypDataTable
    
    Private tableMaloobchodSklad As MaloobchodSkladDataTable
    
    Private tableZastvarnaVysledky11 As ZastvarnaVysledky11DataTable
    
    Private tableVaP3 As VaP3DataTable
    
    Private tableZastavrnaVysledkyZruseno As ZastavrnaVysledkyZrusenoDataTable
    
    Private tableZastavarnaVysledkyPrevedeno As ZastavarnaVysledkyPrevedenoDataTable
    
    Private tableVaPVysledkyZruseno As VaPVysledkyZrusenoDataTable
    
    Private tableKomiseVysledky2 As KomiseVysledky2DataTable
    
    Private tableKomiseVysledky21 As KomiseVysledky21DataTable
    
    Private tableVaPVysledkySkladem As VaPVysledkySklademDataTable
    
    Private tableMaloobchodVysledky11 As MaloobchodVysledky11DataTable
    
    Private tablePokladnasum As PokladnasumDataTable
    
    Private tableVysledkyPokladnaUroky As VysledkyPokladnaUrokyDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
End Class
