Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableOpravneni = CType(MyBase.Tables("Opravneni"),OpravneniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOpravneni) Is Nothing) Then
                Me.tableOpravneni.InitVars
            End If
        End If
        Me.tableNastaveni = CType(MyBase.Tables("Nastaveni"),NastaveniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNastaveni) Is Nothing) Then
                Me.tableNastaveni.InitVars
            End If
        End If
        Me.tableAdresar = CType(MyBase.Tables("Adresar"),AdresarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdresar) Is Nothing) Then
                Me.tableAdresar.InitVars
            End If
        End If
        Me.tableZastavarna = CType(MyBase.Tables("Zastavarna"),ZastavarnaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarna) Is Nothing) Then
                Me.tableZastavarna.InitVars
            End If
        End If
        Me.tableZastavarna1 = CType(MyBase.Tables("Zastavarna1"),Zastavarna1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarna1) Is Nothing) Then
                Me.tableZastavarna1.InitVars
            End If
        End If
        Me.tableInfoFy = CType(MyBase.Tables("InfoFy"),InfoFyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInfoFy) Is Nothing) Then
                Me.tableInfoFy.InitVars
            End If
        End If
        Me.tablePokladna = CType(MyBase.Tables("Pokladna"),PokladnaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePokladna) Is Nothing) Then
                Me.tablePokladna.InitVars
            End If
        End If
        Me.tableSkupiny = CType(MyBase.Tables("Skupiny"),SkupinyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkupiny) Is Nothing) Then
                Me.tableSkupiny.InitVars
            End If
        End If
        Me.tablePokladnaPoznamky = CType(MyBase.Tables("PokladnaPoznamky"),PokladnaPoznamkyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePokladnaPoznamky) Is Nothing) Then
                Me.tablePokladnaPoznamky.InitVars
            End If
        End If
        Me.tableZastavarnaPredmet = CType(MyBase.Tables("ZastavarnaPredmet"),ZastavarnaPredmetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarnaPredmet) Is Nothing) Then
                Me.tableZastavarnaPredmet.InitVars
            End If
        End If
        Me.tableDnuZastavy = CType(MyBase.Tables("DnuZastavy"),DnuZastavyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDnuZastavy) Is Nothing) Then
                Me.tableDnuZastavy.InitVars
            End If
        End If
        Me.tableZastavarna2 = CType(MyBase.Tables("Zastavarna2"),Zastavarna2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarna2) Is Nothing) Then
                Me.tableZastavarna2.InitVars
            End If
        End If
        Me.tableZastavarnaSoucet = CType(MyBase.Tables("ZastavarnaSoucet"),ZastavarnaSoucetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarnaSoucet) Is Nothing) Then
                Me.tableZastavarnaSoucet.InitVars
            End If
        End If
        Me.tableZakaznikSoucty = CType(MyBase.Tables("ZakaznikSoucty"),ZakaznikSouctyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZakaznikSoucty) Is Nothing) Then
                Me.tableZakaznikSoucty.InitVars
            End If
        End If
        Me.tableZastavarnaDetail = CType(MyBase.Tables("ZastavarnaDetail"),ZastavarnaDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarnaDetail) Is Nothing) Then
                Me.tableZastavarnaDetail.InitVars
            End If
        End If
        Me.tableDnuZastavy1 = CType(MyBase.Tables("DnuZastavy1"),DnuZastavy1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDnuZastavy1) Is Nothing) Then
                Me.tableDnuZastavy1.InitVars
            End If
        End If
        Me._tableID_Cisla = CType(MyBase.Tables("ID-Cisla"),_ID_CislaDataTable)
        If (initTable = true) Then
            If (Not (Me._tableID_Cisla) Is Nothing) Then
                Me._tableID_Cisla.InitVars
            End If
        End If
        Me.tableZastavarnaKopie = CType(MyBase.Tables("ZastavarnaKopie"),ZastavarnaKopieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarnaKopie) Is Nothing) Then
                Me.tableZastavarnaKopie.InitVars
            End If
        End If
        Me.tableVaP = CType(MyBase.Tables("VaP"),VaPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaP) Is Nothing) Then
                Me.tableVaP.InitVars
            End If
        End If
        Me.tableVaP1 = CType(MyBase.Tables("VaP1"),VaP1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaP1) Is Nothing) Then
                Me.tableVaP1.InitVars
            End If
        End If
        Me.tableVaP2 = CType(MyBase.Tables("VaP2"),VaP2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaP2) Is Nothing) Then
                Me.tableVaP2.InitVars
            End If
        End If
        Me.tableVaPPredmet = CType(MyBase.Tables("VaPPredmet"),VaPPredmetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaPPredmet) Is Nothing) Then
                Me.tableVaPPredmet.InitVars
            End If
        End If
        Me.tableVaPDetail = CType(MyBase.Tables("VaPDetail"),VaPDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaPDetail) Is Nothing) Then
                Me.tableVaPDetail.InitVars
            End If
        End If
        Me.tableVaPSoucet = CType(MyBase.Tables("VaPSoucet"),VaPSoucetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaPSoucet) Is Nothing) Then
                Me.tableVaPSoucet.InitVars
            End If
        End If
        Me.tableKomise = CType(MyBase.Tables("Komise"),KomiseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomise) Is Nothing) Then
                Me.tableKomise.InitVars
            End If
        End If
        Me.tableKomise1 = CType(MyBase.Tables("Komise1"),Komise1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomise1) Is Nothing) Then
                Me.tableKomise1.InitVars
            End If
        End If
        Me.tableKomise2 = CType(MyBase.Tables("Komise2"),Komise2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomise2) Is Nothing) Then
                Me.tableKomise2.InitVars
            End If
        End If
        Me.tableKomisePredmet = CType(MyBase.Tables("KomisePredmet"),KomisePredmetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomisePredmet) Is Nothing) Then
                Me.tableKomisePredmet.InitVars
            End If
        End If
        Me.tableKomiseSoucet = CType(MyBase.Tables("KomiseSoucet"),KomiseSoucetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomiseSoucet) Is Nothing) Then
                Me.tableKomiseSoucet.InitVars
            End If
        End If
        Me.tableKomiseDetail = CType(MyBase.Tables("KomiseDetail"),KomiseDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomiseDetail) Is Nothing) Then
                Me.tableKomiseDetail.InitVars
            End If
        End If
        Me.tableMaloobchod = CType(MyBase.Tables("Maloobchod"),MaloobchodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchod) Is Nothing) Then
                Me.tableMaloobchod.InitVars
            End If
        End If
        Me.tableMaloobchod1 = CType(MyBase.Tables("Maloobchod1"),Maloobchod1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchod1) Is Nothing) Then
                Me.tableMaloobchod1.InitVars
            End If
        End If
        Me.tableMaloobchodPredmet = CType(MyBase.Tables("MaloobchodPredmet"),MaloobchodPredmetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodPredmet) Is Nothing) Then
                Me.tableMaloobchodPredmet.InitVars
            End If
        End If
        Me.tableMaloobchodKosik = CType(MyBase.Tables("MaloobchodKosik"),MaloobchodKosikDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodKosik) Is Nothing) Then
                Me.tableMaloobchodKosik.InitVars
            End If
        End If
        Me.tableMaloobchodKosik1 = CType(MyBase.Tables("MaloobchodKosik1"),MaloobchodKosik1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodKosik1) Is Nothing) Then
                Me.tableMaloobchodKosik1.InitVars
            End If
        End If
        Me.tableMaloobchodSkupiny = CType(MyBase.Tables("MaloobchodSkupiny"),MaloobchodSkupinyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodSkupiny) Is Nothing) Then
                Me.tableMaloobchodSkupiny.InitVars
            End If
        End If
        Me.tableIDZastavarna1 = CType(MyBase.Tables("IDZastavarna1"),IDZastavarna1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableIDZastavarna1) Is Nothing) Then
                Me.tableIDZastavarna1.InitVars
            End If
        End If
        Me.tableIDAdresar1 = CType(MyBase.Tables("IDAdresar1"),IDAdresar1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableIDAdresar1) Is Nothing) Then
                Me.tableIDAdresar1.InitVars
            End If
        End If
        Me.tableIDPokladny1 = CType(MyBase.Tables("IDPokladny1"),IDPokladny1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableIDPokladny1) Is Nothing) Then
                Me.tableIDPokladny1.InitVars
            End If
        End If
        Me.tableIDVaP1 = CType(MyBase.Tables("IDVaP1"),IDVaP1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableIDVaP1) Is Nothing) Then
                Me.tableIDVaP1.InitVars
            End If
        End If
        Me.tableIDKomise1 = CType(MyBase.Tables("IDKomise1"),IDKomise1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableIDKomise1) Is Nothing) Then
                Me.tableIDKomise1.InitVars
            End If
        End If
        Me.tableIDMal1 = CType(MyBase.Tables("IDMal1"),IDMal1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableIDMal1) Is Nothing) Then
                Me.tableIDMal1.InitVars
            End If
        End If
        Me.tableMaloobchodNahled = CType(MyBase.Tables("MaloobchodNahled"),MaloobchodNahledDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodNahled) Is Nothing) Then
                Me.tableMaloobchodNahled.InitVars
            End If
        End If
        Me.tableMaloobchodNahledSum = CType(MyBase.Tables("MaloobchodNahledSum"),MaloobchodNahledSumDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodNahledSum) Is Nothing) Then
                Me.tableMaloobchodNahledSum.InitVars
            End If
        End If
        Me.tableMaloobchod1Sum = CType(MyBase.Tables("Maloobchod1Sum"),Maloobchod1SumDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchod1Sum) Is Nothing) Then
                Me.tableMaloobchod1Sum.InitVars
            End If
        End If
        Me.tableMaloobchodZrusit = CType(MyBase.Tables("MaloobchodZrusit"),MaloobchodZrusitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodZrusit) Is Nothing) Then
                Me.tableMaloobchodZrusit.InitVars
            End If
        End If
        Me.tableMaloobchodNovy = CType(MyBase.Tables("MaloobchodNovy"),MaloobchodNovyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodNovy) Is Nothing) Then
                Me.tableMaloobchodNovy.InitVars
            End If
        End If
        Me.tableMaloobchodNovySum = CType(MyBase.Tables("MaloobchodNovySum"),MaloobchodNovySumDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodNovySum) Is Nothing) Then
                Me.tableMaloobchodNovySum.InitVars
            End If
        End If
        Me.tableMaloobchodDodavatele = CType(MyBase.Tables("MaloobchodDodavatele"),MaloobchodDodavateleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodDodavatele) Is Nothing) Then
                Me.tableMaloobchodDodavatele.InitVars
            End If
        End If
        Me.tableMaloobchodSkupiny1 = CType(MyBase.Tables("MaloobchodSkupiny1"),MaloobchodSkupiny1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodSkupiny1) Is Nothing) Then
                Me.tableMaloobchodSkupiny1.InitVars
            End If
        End If
        Me.tableMaloobchodPredmet2 = CType(MyBase.Tables("MaloobchodPredmet2"),MaloobchodPredmet2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodPredmet2) Is Nothing) Then
                Me.tableMaloobchodPredmet2.InitVars
            End If
        End If
        Me.tableZastavarnaPropad = CType(MyBase.Tables("ZastavarnaPropad"),ZastavarnaPropadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarnaPropad) Is Nothing) Then
                Me.tableZastavarnaPropad.InitVars
            End If
        End If
        Me.tableZastavarnaPrevodVaP = CType(MyBase.Tables("ZastavarnaPrevodVaP"),ZastavarnaPrevodVaPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarnaPrevodVaP) Is Nothing) Then
                Me.tableZastavarnaPrevodVaP.InitVars
            End If
        End If
        Me.tableDochazka = CType(MyBase.Tables("Dochazka"),DochazkaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDochazka) Is Nothing) Then
                Me.tableDochazka.InitVars
            End If
        End If
        Me.tableDochazka1 = CType(MyBase.Tables("Dochazka1"),Dochazka1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDochazka1) Is Nothing) Then
                Me.tableDochazka1.InitVars
            End If
        End If
        Me.tableDochazka2 = CType(MyBase.Tables("Dochazka2"),Dochazka2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDochazka2) Is Nothing) Then
                Me.tableDochazka2.InitVars
            End If
        End If
        Me.tableZastavarnaKovy = CType(MyBase.Tables("ZastavarnaKovy"),ZastavarnaKovyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarnaKovy) Is Nothing) Then
                Me.tableZastavarnaKovy.InitVars
            End If
        End If
        Me.tableVaPKovy = CType(MyBase.Tables("VaPKovy"),VaPKovyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaPKovy) Is Nothing) Then
                Me.tableVaPKovy.InitVars
            End If
        End If
        Me.tableKomiseKovy = CType(MyBase.Tables("KomiseKovy"),KomiseKovyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomiseKovy) Is Nothing) Then
                Me.tableKomiseKovy.InitVars
            End If
        End If
        Me.tableZastavarnaKovy1 = CType(MyBase.Tables("ZastavarnaKovy1"),ZastavarnaKovy1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarnaKovy1) Is Nothing) Then
                Me.tableZastavarnaKovy1.InitVars
            End If
        End If
        Me.tableZastavarnaKovy2 = CType(MyBase.Tables("ZastavarnaKovy2"),ZastavarnaKovy2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarnaKovy2) Is Nothing) Then
                Me.tableZastavarnaKovy2.InitVars
            End If
        End If
        Me.tableVaPKovy1 = CType(MyBase.Tables("VaPKovy1"),VaPKovy1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaPKovy1) Is Nothing) Then
                Me.tableVaPKovy1.InitVars
            End If
        End If
        Me.tableVaPKovy2 = CType(MyBase.Tables("VaPKovy2"),VaPKovy2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaPKovy2) Is Nothing) Then
                Me.tableVaPKovy2.InitVars
            End If
        End If
        Me.tableKomiseKovy1 = CType(MyBase.Tables("KomiseKovy1"),KomiseKovy1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomiseKovy1) Is Nothing) Then
                Me.tableKomiseKovy1.InitVars
            End If
        End If
        Me.tableKomiseKovy2 = CType(MyBase.Tables("KomiseKovy2"),KomiseKovy2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomiseKovy2) Is Nothing) Then
                Me.tableKomiseKovy2.InitVars
            End If
        End If
        Me.tableZastavarnaKovy3 = CType(MyBase.Tables("ZastavarnaKovy3"),ZastavarnaKovy3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarnaKovy3) Is Nothing) Then
                Me.tableZastavarnaKovy3.InitVars
            End If
        End If
        Me.tableVaPKovy3 = CType(MyBase.Tables("VaPKovy3"),VaPKovy3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaPKovy3) Is Nothing) Then
                Me.tableVaPKovy3.InitVars
            End If
        End If
        Me.tableKomiseKovy3 = CType(MyBase.Tables("KomiseKovy3"),KomiseKovy3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomiseKovy3) Is Nothing) Then
                Me.tableKomiseKovy3.InitVars
            End If
        End If
        Me.tableZastvarnaVysledky = CType(MyBase.Tables("ZastvarnaVysledky"),ZastvarnaVysledkyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastvarnaVysledky) Is Nothing) Then
                Me.tableZastvarnaVysledky.InitVars
            End If
        End If
        Me.tableZastvarnaVysledky1 = CType(MyBase.Tables("ZastvarnaVysledky1"),ZastvarnaVysledky1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastvarnaVysledky1) Is Nothing) Then
                Me.tableZastvarnaVysledky1.InitVars
            End If
        End If
        Me.tableVaPVysledky = CType(MyBase.Tables("VaPVysledky"),VaPVysledkyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaPVysledky) Is Nothing) Then
                Me.tableVaPVysledky.InitVars
            End If
        End If
        Me.tableVaPVysledky1 = CType(MyBase.Tables("VaPVysledky1"),VaPVysledky1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaPVysledky1) Is Nothing) Then
                Me.tableVaPVysledky1.InitVars
            End If
        End If
        Me.tableKomiseVysledky = CType(MyBase.Tables("KomiseVysledky"),KomiseVysledkyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomiseVysledky) Is Nothing) Then
                Me.tableKomiseVysledky.InitVars
            End If
        End If
        Me.tableKomiseVysledky1 = CType(MyBase.Tables("KomiseVysledky1"),KomiseVysledky1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomiseVysledky1) Is Nothing) Then
                Me.tableKomiseVysledky1.InitVars
            End If
        End If
        Me.tableMaloobchodVysledky = CType(MyBase.Tables("MaloobchodVysledky"),MaloobchodVysledkyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodVysledky) Is Nothing) Then
                Me.tableMaloobchodVysledky.InitVars
            End If
        End If
        Me.tableMaloobchodVysledky1 = CType(MyBase.Tables("MaloobchodVysledky1"),MaloobchodVysledky1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodVysledky1) Is Nothing) Then
                Me.tableMaloobchodVysledky1.InitVars
            End If
        End If
        Me.tableSluzbySoupis = CType(MyBase.Tables("SluzbySoupis"),SluzbySoupisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSluzbySoupis) Is Nothing) Then
                Me.tableSluzbySoupis.InitVars
            End If
        End If
        Me.tableSluzbyKosik = CType(MyBase.Tables("SluzbyKosik"),SluzbyKosikDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSluzbyKosik) Is Nothing) Then
                Me.tableSluzbyKosik.InitVars
            End If
        End If
        Me.tableSluzby = CType(MyBase.Tables("Sluzby"),SluzbyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSluzby) Is Nothing) Then
                Me.tableSluzby.InitVars
            End If
        End If
        Me.tableSluzbySoupis1 = CType(MyBase.Tables("SluzbySoupis1"),SluzbySoupis1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSluzbySoupis1) Is Nothing) Then
                Me.tableSluzbySoupis1.InitVars
            End If
        End If
        Me.tableSluzbyKosik1 = CType(MyBase.Tables("SluzbyKosik1"),SluzbyKosik1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSluzbyKosik1) Is Nothing) Then
                Me.tableSluzbyKosik1.InitVars
            End If
        End If
        Me.tableSluzby1 = CType(MyBase.Tables("Sluzby1"),Sluzby1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSluzby1) Is Nothing) Then
                Me.tableSluzby1.InitVars
            End If
        End If
        Me.tableSluzby2 = CType(MyBase.Tables("Sluzby2"),Sluzby2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSluzby2) Is Nothing) Then
                Me.tableSluzby2.InitVars
            End If
        End If
        Me.tableSluzbySoupis2 = CType(MyBase.Tables("SluzbySoupis2"),SluzbySoupis2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSluzbySoupis2) Is Nothing) Then
                Me.tableSluzbySoupis2.InitVars
            End If
        End If
        Me.tableSluzbySoupis3 = CType(MyBase.Tables("SluzbySoupis3"),SluzbySoupis3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSluzbySoupis3) Is Nothing) Then
                Me.tableSluzbySoupis3.InitVars
            End If
        End If
        Me.tablePokladna1 = CType(MyBase.Tables("Pokladna1"),Pokladna1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePokladna1) Is Nothing) Then
                Me.tablePokladna1.InitVars
            End If
        End If
        Me.tableZastavarnaImport = CType(MyBase.Tables("ZastavarnaImport"),ZastavarnaImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarnaImport) Is Nothing) Then
                Me.tableZastavarnaImport.InitVars
            End If
        End If
        Me.tableAdresar1 = CType(MyBase.Tables("Adresar1"),Adresar1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdresar1) Is Nothing) Then
                Me.tableAdresar1.InitVars
            End If
        End If
        Me.tableVaPImport = CType(MyBase.Tables("VaPImport"),VaPImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaPImport) Is Nothing) Then
                Me.tableVaPImport.InitVars
            End If
        End If
        Me.tableKomiseImport = CType(MyBase.Tables("KomiseImport"),KomiseImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomiseImport) Is Nothing) Then
                Me.tableKomiseImport.InitVars
            End If
        End If
        Me.tablePokladnaImport = CType(MyBase.Tables("PokladnaImport"),PokladnaImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePokladnaImport) Is Nothing) Then
                Me.tablePokladnaImport.InitVars
            End If
        End If
        Me.tableMaloobchodImport = CType(MyBase.Tables("MaloobchodImport"),MaloobchodImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodImport) Is Nothing) Then
                Me.tableMaloobchodImport.InitVars
            End If
        End If
        Me.tableDnuZastavyVIP1 = CType(MyBase.Tables("DnuZastavyVIP1"),DnuZastavyVIP1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDnuZastavyVIP1) Is Nothing) Then
                Me.tableDnuZastavyVIP1.InitVars
            End If
        End If
        Me.tableDnuZastavyVIP = CType(MyBase.Tables("DnuZastavyVIP"),DnuZastavyVIPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDnuZastavyVIP) Is Nothing) Then
                Me.tableDnuZastavyVIP.InitVars
            End If
        End If
        Me.tableDochazkaImport = CType(MyBase.Tables("DochazkaImport"),DochazkaImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDochazkaImport) Is Nothing) Then
                Me.tableDochazkaImport.InitVars
            End If
        End If
        Me.tableDochazkaImport2 = CType(MyBase.Tables("DochazkaImport2"),DochazkaImport2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDochazkaImport2) Is Nothing) Then
                Me.tableDochazkaImport2.InitVars
            End If
        End If
        Me.tableZastavarnaImport2 = CType(MyBase.Tables("ZastavarnaImport2"),ZastavarnaImport2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarnaImport2) Is Nothing) Then
                Me.tableZastavarnaImport2.InitVars
            End If
        End If
        Me.tableHodnoceni = CType(MyBase.Tables("Hodnoceni"),HodnoceniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHodnoceni) Is Nothing) Then
                Me.tableHodnoceni.InitVars
            End If
        End If
        Me.tableMaloobchodDodavatele1 = CType(MyBase.Tables("MaloobchodDodavatele1"),MaloobchodDodavatele1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodDodavatele1) Is Nothing) Then
                Me.tableMaloobchodDodavatele1.InitVars
            End If
        End If
        Me.tableMaloobchodSkupinyID = CType(MyBase.Tables("MaloobchodSkupinyID"),MaloobchodSkupinyIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodSkupinyID) Is Nothing) Then
                Me.tableMaloobchodSkupinyID.InitVars
            End If
        End If
        Me.tableSluzbySoupisID = CType(MyBase.Tables("SluzbySoupisID"),SluzbySoupisIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSluzbySoupisID) Is Nothing) Then
                Me.tableSluzbySoupisID.InitVars
            End If
        End If
        Me.tablePrehratDatabazi = CType(MyBase.Tables("PrehratDatabazi"),PrehratDatabaziDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrehratDatabazi) Is Nothing) Then
                Me.tablePrehratDatabazi.InitVars
            End If
        End If
        Me.tablePrehratDatabazi1 = CType(MyBase.Tables("PrehratDatabazi1"),PrehratDatabazi1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrehratDatabazi1) Is Nothing) Then
                Me.tablePrehratDatabazi1.InitVars
            End If
        End If
        Me.tableMaloobchodPredmet3 = CType(MyBase.Tables("MaloobchodPredmet3"),MaloobchodPredmet3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodPredmet3) Is Nothing) Then
                Me.tableMaloobchodPredmet3.InitVars
            End If
        End If
        Me.tableMaloobchod2 = CType(MyBase.Tables("Maloobchod2"),Maloobchod2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchod2) Is Nothing) Then
                Me.tableMaloobchod2.InitVars
            End If
        End If
        Me.tableMaloobchodSkladem = CType(MyBase.Tables("MaloobchodSkladem"),MaloobchodSklademDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodSkladem) Is Nothing) Then
                Me.tableMaloobchodSkladem.InitVars
            End If
        End If
        Me.tableMaloobchodSkladem1 = CType(MyBase.Tables("MaloobchodSkladem1"),MaloobchodSkladem1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodSkladem1) Is Nothing) Then
                Me.tableMaloobchodSkladem1.InitVars
            End If
        End If
        Me.tableMaloobchodProdej = CType(MyBase.Tables("MaloobchodProdej"),MaloobchodProdejDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodProdej) Is Nothing) Then
                Me.tableMaloobchodProdej.InitVars
            End If
        End If
        Me.tableMaloobchodProdej1 = CType(MyBase.Tables("MaloobchodProdej1"),MaloobchodProdej1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodProdej1) Is Nothing) Then
                Me.tableMaloobchodProdej1.InitVars
            End If
        End If
        Me.tableMaloobchodFaktura = CType(MyBase.Tables("MaloobchodFaktura"),MaloobchodFakturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodFaktura) Is Nothing) Then
                Me.tableMaloobchodFaktura.InitVars
            End If
        End If
        Me.tableMaloobchodFaktura1 = CType(MyBase.Tables("MaloobchodFaktura1"),MaloobchodFaktura1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodFaktura1) Is Nothing) Then
                Me.tableMaloobchodFaktura1.InitVars
            End If
        End If
        Me.tableZastavarnaSmlTyp = CType(MyBase.Tables("ZastavarnaSmlTyp"),ZastavarnaSmlTypDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarnaSmlTyp) Is Nothing) Then
                Me.tableZastavarnaSmlTyp.InitVars
            End If
        End If
        Me.tableMaloobchodSklad = CType(MyBase.Tables("MaloobchodSklad"),MaloobchodSkladDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodSklad) Is Nothing) Then
                Me.tableMaloobchodSklad.InitVars
            End If
        End If
        Me.tableZastvarnaVysledky11 = CType(MyBase.Tables("ZastvarnaVysledky11"),ZastvarnaVysledky11DataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastvarnaVysledky11) Is Nothing) Then
                Me.tableZastvarnaVysledky11.InitVars
            End If
        End If
        Me.tableVaP3 = CType(MyBase.Tables("VaP3"),VaP3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaP3) Is Nothing) Then
                Me.tableVaP3.InitVars
            End If
        End If
        Me.tableZastavrnaVysledkyZruseno = CType(MyBase.Tables("ZastavrnaVysledkyZruseno"),ZastavrnaVysledkyZrusenoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavrnaVysledkyZruseno) Is Nothing) Then
                Me.tableZastavrnaVysledkyZruseno.InitVars
            End If
        End If
        Me.tableZastavarnaVysledkyPrevedeno = CType(MyBase.Tables("ZastavarnaVysledkyPrevedeno"),ZastavarnaVysledkyPrevedenoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZastavarnaVysledkyPrevedeno) Is Nothing) Then
                Me.tableZastavarnaVysledkyPrevedeno.InitVars
            End If
        End If
        Me.tableVaPVysledkyZruseno = CType(MyBase.Tables("VaPVysledkyZruseno"),VaPVysledkyZrusenoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaPVysledkyZruseno) Is Nothing) Then
                Me.tableVaPVysledkyZruseno.InitVars
            End If
        End If
        Me.tableKomiseVysledky2 = CType(MyBase.Tables("KomiseVysledky2"),KomiseVysledky2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomiseVysledky2) Is Nothing) Then
                Me.tableKomiseVysledky2.InitVars
            End If
        End If
        Me.tableKomiseVysledky21 = CType(MyBase.Tables("KomiseVysledky21"),KomiseVysledky21DataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomiseVysledky21) Is Nothing) Then
                Me.tableKomiseVysledky21.InitVars
            End If
        End If
        Me.tableVaPVysledkySkladem = CType(MyBase.Tables("VaPVysledkySkladem"),VaPVysledkySklademDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaPVysledkySkladem) Is Nothing) Then
                Me.tableVaPVysledkySkladem.InitVars
            End If
        End If
        Me.tableMaloobchodVysledky11 = CType(MyBase.Tables("MaloobchodVysledky11"),MaloobchodVysledky11DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaloobchodVysledky11) Is Nothing) Then
                Me.tableMaloobchodVysledky11.InitVars
            End If
        End If
        Me.tablePokladnasum = CType(MyBase.Tables("PokladnaSum"),PokladnasumDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePokladnasum) Is Nothing) Then
                Me.tablePokladnasum.InitVars
            End If
        End If
        Me.tableVysledkyPokladnaUroky = CType(MyBase.Tables("VysledkyPokladnaUroky"),VysledkyPokladnaUrokyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVysledkyPokladnaUroky) Is Nothing) Then
                Me.tableVysledkyPokladnaUroky.InitVars
            End If
        End If
    End Sub
    
End Class
