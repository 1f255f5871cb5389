Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "_MyDatabase_1DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/_MyDatabase_1DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableOpravneni = New OpravneniDataTable()
        MyBase.Tables.Add(Me.tableOpravneni)
        Me.tableNastaveni = New NastaveniDataTable()
        MyBase.Tables.Add(Me.tableNastaveni)
        Me.tableAdresar = New AdresarDataTable()
        MyBase.Tables.Add(Me.tableAdresar)
        Me.tableZastavarna = New ZastavarnaDataTable()
        MyBase.Tables.Add(Me.tableZastavarna)
        Me.tableZastavarna1 = New Zastavarna1DataTable()
        MyBase.Tables.Add(Me.tableZastavarna1)
        Me.tableInfoFy = New InfoFyDataTable()
        MyBase.Tables.Add(Me.tableInfoFy)
        Me.tablePokladna = New PokladnaDataTable()
        MyBase.Tables.Add(Me.tablePokladna)
        Me.tableSkupiny = New SkupinyDataTable()
        MyBase.Tables.Add(Me.tableSkupiny)
        Me.tablePokladnaPoznamky = New PokladnaPoznamkyDataTable()
        MyBase.Tables.Add(Me.tablePokladnaPoznamky)
        Me.tableZastavarnaPredmet = New ZastavarnaPredmetDataTable()
        MyBase.Tables.Add(Me.tableZastavarnaPredmet)
        Me.tableDnuZastavy = New DnuZastavyDataTable()
        MyBase.Tables.Add(Me.tableDnuZastavy)
        Me.tableZastavarna2 = New Zastavarna2DataTable()
        MyBase.Tables.Add(Me.tableZastavarna2)
        Me.tableZastavarnaSoucet = New ZastavarnaSoucetDataTable()
        MyBase.Tables.Add(Me.tableZastavarnaSoucet)
        Me.tableZakaznikSoucty = New ZakaznikSouctyDataTable()
        MyBase.Tables.Add(Me.tableZakaznikSoucty)
        Me.tableZastavarnaDetail = New ZastavarnaDetailDataTable()
        MyBase.Tables.Add(Me.tableZastavarnaDetail)
        Me.tableDnuZastavy1 = New DnuZastavy1DataTable()
        MyBase.Tables.Add(Me.tableDnuZastavy1)
        Me._tableID_Cisla = New _ID_CislaDataTable()
        MyBase.Tables.Add(Me._tableID_Cisla)
        Me.tableZastavarnaKopie = New ZastavarnaKopieDataTable()
        MyBase.Tables.Add(Me.tableZastavarnaKopie)
        Me.tableVaP = New VaPDataTable()
        MyBase.Tables.Add(Me.tableVaP)
        Me.tableVaP1 = New VaP1DataTable()
        MyBase.Tables.Add(Me.tableVaP1)
        Me.tableVaP2 = New VaP2DataTable()
        MyBase.Tables.Add(Me.tableVaP2)
        Me.tableVaPPredmet = New VaPPredmetDataTable()
        MyBase.Tables.Add(Me.tableVaPPredmet)
        Me.tableVaPDetail = New VaPDetailDataTable()
        MyBase.Tables.Add(Me.tableVaPDetail)
        Me.tableVaPSoucet = New VaPSoucetDataTable()
        MyBase.Tables.Add(Me.tableVaPSoucet)
        Me.tableKomise = New KomiseDataTable()
        MyBase.Tables.Add(Me.tableKomise)
        Me.tableKomise1 = New Komise1DataTable()
        MyBase.Tables.Add(Me.tableKomise1)
        Me.tableKomise2 = New Komise2DataTable()
        MyBase.Tables.Add(Me.tableKomise2)
        Me.tableKomisePredmet = New KomisePredmetDataTable()
        MyBase.Tables.Add(Me.tableKomisePredmet)
        Me.tableKomiseSoucet = New KomiseSoucetDataTable()
        MyBase.Tables.Add(Me.tableKomiseSoucet)
        Me.tableKomiseDetail = New KomiseDetailDataTable()
        MyBase.Tables.Add(Me.tableKomiseDetail)
        Me.tableMaloobchod = New MaloobchodDataTable()
        MyBase.Tables.Add(Me.tableMaloobchod)
        Me.tableMaloobchod1 = New Maloobchod1DataTable()
        MyBase.Tables.Add(Me.tableMaloobchod1)
        Me.tableMaloobchodPredmet = New MaloobchodPredmetDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodPredmet)
        Me.tableMaloobchodKosik = New MaloobchodKosikDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodKosik)
        Me.tableMaloobchodKosik1 = New MaloobchodKosik1DataTable()
        MyBase.Tables.Add(Me.tableMaloobchodKosik1)
        Me.tableMaloobchodSkupiny = New MaloobchodSkupinyDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodSkupiny)
        Me.tableIDZastavarna1 = New IDZastavarna1DataTable()
        MyBase.Tables.Add(Me.tableIDZastavarna1)
        Me.tableIDAdresar1 = New IDAdresar1DataTable()
        MyBase.Tables.Add(Me.tableIDAdresar1)
        Me.tableIDPokladny1 = New IDPokladny1DataTable()
        MyBase.Tables.Add(Me.tableIDPokladny1)
        Me.tableIDVaP1 = New IDVaP1DataTable()
        MyBase.Tables.Add(Me.tableIDVaP1)
        Me.tableIDKomise1 = New IDKomise1DataTable()
        MyBase.Tables.Add(Me.tableIDKomise1)
        Me.tableIDMal1 = New IDMal1DataTable()
        MyBase.Tables.Add(Me.tableIDMal1)
        Me.tableMaloobchodNahled = New MaloobchodNahledDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodNahled)
        Me.tableMaloobchodNahledSum = New MaloobchodNahledSumDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodNahledSum)
        Me.tableMaloobchod1Sum = New Maloobchod1SumDataTable()
        MyBase.Tables.Add(Me.tableMaloobchod1Sum)
        Me.tableMaloobchodZrusit = New MaloobchodZrusitDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodZrusit)
        Me.tableMaloobchodNovy = New MaloobchodNovyDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodNovy)
        Me.tableMaloobchodNovySum = New MaloobchodNovySumDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodNovySum)
        Me.tableMaloobchodDodavatele = New MaloobchodDodavateleDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodDodavatele)
        Me.tableMaloobchodSkupiny1 = New MaloobchodSkupiny1DataTable()
        MyBase.Tables.Add(Me.tableMaloobchodSkupiny1)
        Me.tableMaloobchodPredmet2 = New MaloobchodPredmet2DataTable()
        MyBase.Tables.Add(Me.tableMaloobchodPredmet2)
        Me.tableZastavarnaPropad = New ZastavarnaPropadDataTable()
        MyBase.Tables.Add(Me.tableZastavarnaPropad)
        Me.tableZastavarnaPrevodVaP = New ZastavarnaPrevodVaPDataTable()
        MyBase.Tables.Add(Me.tableZastavarnaPrevodVaP)
        Me.tableDochazka = New DochazkaDataTable()
        MyBase.Tables.Add(Me.tableDochazka)
        Me.tableDochazka1 = New Dochazka1DataTable()
        MyBase.Tables.Add(Me.tableDochazka1)
        Me.tableDochazka2 = New Dochazka2DataTable()
        MyBase.Tables.Add(Me.tableDochazka2)
        Me.tableZastavarnaKovy = New ZastavarnaKovyDataTable()
        MyBase.Tables.Add(Me.tableZastavarnaKovy)
        Me.tableVaPKovy = New VaPKovyDataTable()
        MyBase.Tables.Add(Me.tableVaPKovy)
        Me.tableKomiseKovy = New KomiseKovyDataTable()
        MyBase.Tables.Add(Me.tableKomiseKovy)
        Me.tableZastavarnaKovy1 = New ZastavarnaKovy1DataTable()
        MyBase.Tables.Add(Me.tableZastavarnaKovy1)
        Me.tableZastavarnaKovy2 = New ZastavarnaKovy2DataTable()
        MyBase.Tables.Add(Me.tableZastavarnaKovy2)
        Me.tableVaPKovy1 = New VaPKovy1DataTable()
        MyBase.Tables.Add(Me.tableVaPKovy1)
        Me.tableVaPKovy2 = New VaPKovy2DataTable()
        MyBase.Tables.Add(Me.tableVaPKovy2)
        Me.tableKomiseKovy1 = New KomiseKovy1DataTable()
        MyBase.Tables.Add(Me.tableKomiseKovy1)
        Me.tableKomiseKovy2 = New KomiseKovy2DataTable()
        MyBase.Tables.Add(Me.tableKomiseKovy2)
        Me.tableZastavarnaKovy3 = New ZastavarnaKovy3DataTable()
        MyBase.Tables.Add(Me.tableZastavarnaKovy3)
        Me.tableVaPKovy3 = New VaPKovy3DataTable()
        MyBase.Tables.Add(Me.tableVaPKovy3)
        Me.tableKomiseKovy3 = New KomiseKovy3DataTable()
        MyBase.Tables.Add(Me.tableKomiseKovy3)
        Me.tableZastvarnaVysledky = New ZastvarnaVysledkyDataTable()
        MyBase.Tables.Add(Me.tableZastvarnaVysledky)
        Me.tableZastvarnaVysledky1 = New ZastvarnaVysledky1DataTable()
        MyBase.Tables.Add(Me.tableZastvarnaVysledky1)
        Me.tableVaPVysledky = New VaPVysledkyDataTable()
        MyBase.Tables.Add(Me.tableVaPVysledky)
        Me.tableVaPVysledky1 = New VaPVysledky1DataTable()
        MyBase.Tables.Add(Me.tableVaPVysledky1)
        Me.tableKomiseVysledky = New KomiseVysledkyDataTable()
        MyBase.Tables.Add(Me.tableKomiseVysledky)
        Me.tableKomiseVysledky1 = New KomiseVysledky1DataTable()
        MyBase.Tables.Add(Me.tableKomiseVysledky1)
        Me.tableMaloobchodVysledky = New MaloobchodVysledkyDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodVysledky)
        Me.tableMaloobchodVysledky1 = New MaloobchodVysledky1DataTable()
        MyBase.Tables.Add(Me.tableMaloobchodVysledky1)
        Me.tableSluzbySoupis = New SluzbySoupisDataTable()
        MyBase.Tables.Add(Me.tableSluzbySoupis)
        Me.tableSluzbyKosik = New SluzbyKosikDataTable()
        MyBase.Tables.Add(Me.tableSluzbyKosik)
        Me.tableSluzby = New SluzbyDataTable()
        MyBase.Tables.Add(Me.tableSluzby)
        Me.tableSluzbySoupis1 = New SluzbySoupis1DataTable()
        MyBase.Tables.Add(Me.tableSluzbySoupis1)
        Me.tableSluzbyKosik1 = New SluzbyKosik1DataTable()
        MyBase.Tables.Add(Me.tableSluzbyKosik1)
        Me.tableSluzby1 = New Sluzby1DataTable()
        MyBase.Tables.Add(Me.tableSluzby1)
        Me.tableSluzby2 = New Sluzby2DataTable()
        MyBase.Tables.Add(Me.tableSluzby2)
        Me.tableSluzbySoupis2 = New SluzbySoupis2DataTable()
        MyBase.Tables.Add(Me.tableSluzbySoupis2)
        Me.tableSluzbySoupis3 = New SluzbySoupis3DataTable()
        MyBase.Tables.Add(Me.tableSluzbySoupis3)
        Me.tablePokladna1 = New Pokladna1DataTable()
        MyBase.Tables.Add(Me.tablePokladna1)
        Me.tableZastavarnaImport = New ZastavarnaImportDataTable()
        MyBase.Tables.Add(Me.tableZastavarnaImport)
        Me.tableAdresar1 = New Adresar1DataTable()
        MyBase.Tables.Add(Me.tableAdresar1)
        Me.tableVaPImport = New VaPImportDataTable()
        MyBase.Tables.Add(Me.tableVaPImport)
        Me.tableKomiseImport = New KomiseImportDataTable()
        MyBase.Tables.Add(Me.tableKomiseImport)
        Me.tablePokladnaImport = New PokladnaImportDataTable()
        MyBase.Tables.Add(Me.tablePokladnaImport)
        Me.tableMaloobchodImport = New MaloobchodImportDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodImport)
        Me.tableDnuZastavyVIP1 = New DnuZastavyVIP1DataTable()
        MyBase.Tables.Add(Me.tableDnuZastavyVIP1)
        Me.tableDnuZastavyVIP = New DnuZastavyVIPDataTable()
        MyBase.Tables.Add(Me.tableDnuZastavyVIP)
        Me.tableDochazkaImport = New DochazkaImportDataTable()
        MyBase.Tables.Add(Me.tableDochazkaImport)
        Me.tableDochazkaImport2 = New DochazkaImport2DataTable()
        MyBase.Tables.Add(Me.tableDochazkaImport2)
        Me.tableZastavarnaImport2 = New ZastavarnaImport2DataTable()
        MyBase.Tables.Add(Me.tableZastavarnaImport2)
        Me.tableHodnoceni = New HodnoceniDataTable()
        MyBase.Tables.Add(Me.tableHodnoceni)
        Me.tableMaloobchodDodavatele1 = New MaloobchodDodavatele1DataTable()
        MyBase.Tables.Add(Me.tableMaloobchodDodavatele1)
        Me.tableMaloobchodSkupinyID = New MaloobchodSkupinyIDDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodSkupinyID)
        Me.tableSluzbySoupisID = New SluzbySoupisIDDataTable()
        MyBase.Tables.Add(Me.tableSluzbySoupisID)
        Me.tablePrehratDatabazi = New PrehratDatabaziDataTable()
        MyBase.Tables.Add(Me.tablePrehratDatabazi)
        Me.tablePrehratDatabazi1 = New PrehratDatabazi1DataTable()
        MyBase.Tables.Add(Me.tablePrehratDatabazi1)
        Me.tableMaloobchodPredmet3 = New MaloobchodPredmet3DataTable()
        MyBase.Tables.Add(Me.tableMaloobchodPredmet3)
        Me.tableMaloobchod2 = New Maloobchod2DataTable()
        MyBase.Tables.Add(Me.tableMaloobchod2)
        Me.tableMaloobchodSkladem = New MaloobchodSklademDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodSkladem)
        Me.tableMaloobchodSkladem1 = New MaloobchodSkladem1DataTable()
        MyBase.Tables.Add(Me.tableMaloobchodSkladem1)
        Me.tableMaloobchodProdej = New MaloobchodProdejDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodProdej)
        Me.tableMaloobchodProdej1 = New MaloobchodProdej1DataTable()
        MyBase.Tables.Add(Me.tableMaloobchodProdej1)
        Me.tableMaloobchodFaktura = New MaloobchodFakturaDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodFaktura)
        Me.tableMaloobchodFaktura1 = New MaloobchodFaktura1DataTable()
        MyBase.Tables.Add(Me.tableMaloobchodFaktura1)
        Me.tableZastavarnaSmlTyp = New ZastavarnaSmlTypDataTable()
        MyBase.Tables.Add(Me.tableZastavarnaSmlTyp)
        Me.tableMaloobchodSklad = New MaloobchodSkladDataTable()
        MyBase.Tables.Add(Me.tableMaloobchodSklad)
        Me.tableZastvarnaVysledky11 = New ZastvarnaVysledky11DataTable()
        MyBase.Tables.Add(Me.tableZastvarnaVysledky11)
        Me.tableVaP3 = New VaP3DataTable()
        MyBase.Tables.Add(Me.tableVaP3)
        Me.tableZastavrnaVysledkyZruseno = New ZastavrnaVysledkyZrusenoDataTable()
        MyBase.Tables.Add(Me.tableZastavrnaVysledkyZruseno)
        Me.tableZastavarnaVysledkyPrevedeno = New ZastavarnaVysledkyPrevedenoDataTable()
        MyBase.Tables.Add(Me.tableZastavarnaVysledkyPrevedeno)
        Me.tableVaPVysledkyZruseno = New VaPVysledkyZrusenoDataTable()
        MyBase.Tables.Add(Me.tableVaPVysledkyZruseno)
        Me.tableKomiseVysledky2 = New KomiseVysledky2DataTable()
        MyBase.Tables.Add(Me.tableKomiseVysledky2)
        Me.tableKomiseVysledky21 = New KomiseVysledky21DataTable()
        MyBase.Tables.Add(Me.tableKomiseVysledky21)
        Me.tableVaPVysledkySkladem = New VaPVysledkySklademDataTable()
        MyBase.Tables.Add(Me.tableVaPVysledkySkladem)
        Me.tableMaloobchodVysledky11 = New MaloobchodVysledky11DataTable()
        MyBase.Tables.Add(Me.tableMaloobchodVysledky11)
        Me.tablePokladnasum = New PokladnasumDataTable()
        MyBase.Tables.Add(Me.tablePokladnasum)
        Me.tableVysledkyPokladnaUroky = New VysledkyPokladnaUrokyDataTable()
        MyBase.Tables.Add(Me.tableVysledkyPokladnaUroky)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOpravneni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNastaveni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAdresar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeZastavarna() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeZastavarna1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInfoFy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePokladna() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSkupiny() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePokladnaPoznamky() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeZastavarnaPredmet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDnuZastavy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeZastavarna2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeZastavarnaSoucet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeZakaznikSoucty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeZastavarnaDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDnuZastavy1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_ID_Cisla() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeZastavarnaKopie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVaP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVaP1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVaP2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVaPPredmet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVaPDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVaPSoucet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKomise() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKomise1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKomise2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKomisePredmet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKomiseSoucet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKomiseDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMaloobchod() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMaloobchod1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMaloobchodPredmet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMaloobchodKosik() As Boolean
        Return false
    End Function
    
End Class
