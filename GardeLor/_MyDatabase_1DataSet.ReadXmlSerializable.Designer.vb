Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Opravneni")) Is Nothing) Then
                MyBase.Tables.Add(New OpravneniDataTable(ds.Tables("Opravneni")))
            End If
            If (Not (ds.Tables("Nastaveni")) Is Nothing) Then
                MyBase.Tables.Add(New NastaveniDataTable(ds.Tables("Nastaveni")))
            End If
            If (Not (ds.Tables("Adresar")) Is Nothing) Then
                MyBase.Tables.Add(New AdresarDataTable(ds.Tables("Adresar")))
            End If
            If (Not (ds.Tables("Zastavarna")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaDataTable(ds.Tables("Zastavarna")))
            End If
            If (Not (ds.Tables("Zastavarna1")) Is Nothing) Then
                MyBase.Tables.Add(New Zastavarna1DataTable(ds.Tables("Zastavarna1")))
            End If
            If (Not (ds.Tables("InfoFy")) Is Nothing) Then
                MyBase.Tables.Add(New InfoFyDataTable(ds.Tables("InfoFy")))
            End If
            If (Not (ds.Tables("Pokladna")) Is Nothing) Then
                MyBase.Tables.Add(New PokladnaDataTable(ds.Tables("Pokladna")))
            End If
            If (Not (ds.Tables("Skupiny")) Is Nothing) Then
                MyBase.Tables.Add(New SkupinyDataTable(ds.Tables("Skupiny")))
            End If
            If (Not (ds.Tables("PokladnaPoznamky")) Is Nothing) Then
                MyBase.Tables.Add(New PokladnaPoznamkyDataTable(ds.Tables("PokladnaPoznamky")))
            End If
            If (Not (ds.Tables("ZastavarnaPredmet")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaPredmetDataTable(ds.Tables("ZastavarnaPredmet")))
            End If
            If (Not (ds.Tables("DnuZastavy")) Is Nothing) Then
                MyBase.Tables.Add(New DnuZastavyDataTable(ds.Tables("DnuZastavy")))
            End If
            If (Not (ds.Tables("Zastavarna2")) Is Nothing) Then
                MyBase.Tables.Add(New Zastavarna2DataTable(ds.Tables("Zastavarna2")))
            End If
            If (Not (ds.Tables("ZastavarnaSoucet")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaSoucetDataTable(ds.Tables("ZastavarnaSoucet")))
            End If
            If (Not (ds.Tables("ZakaznikSoucty")) Is Nothing) Then
                MyBase.Tables.Add(New ZakaznikSouctyDataTable(ds.Tables("ZakaznikSoucty")))
            End If
            If (Not (ds.Tables("ZastavarnaDetail")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaDetailDataTable(ds.Tables("ZastavarnaDetail")))
            End If
            If (Not (ds.Tables("DnuZastavy1")) Is Nothing) Then
                MyBase.Tables.Add(New DnuZastavy1DataTable(ds.Tables("DnuZastavy1")))
            End If
            If (Not (ds.Tables("ID-Cisla")) Is Nothing) Then
                MyBase.Tables.Add(New _ID_CislaDataTable(ds.Tables("ID-Cisla")))
            End If
            If (Not (ds.Tables("ZastavarnaKopie")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaKopieDataTable(ds.Tables("ZastavarnaKopie")))
            End If
            If (Not (ds.Tables("VaP")) Is Nothing) Then
                MyBase.Tables.Add(New VaPDataTable(ds.Tables("VaP")))
            End If
            If (Not (ds.Tables("VaP1")) Is Nothing) Then
                MyBase.Tables.Add(New VaP1DataTable(ds.Tables("VaP1")))
            End If
            If (Not (ds.Tables("VaP2")) Is Nothing) Then
                MyBase.Tables.Add(New VaP2DataTable(ds.Tables("VaP2")))
            End If
            If (Not (ds.Tables("VaPPredmet")) Is Nothing) Then
                MyBase.Tables.Add(New VaPPredmetDataTable(ds.Tables("VaPPredmet")))
            End If
            If (Not (ds.Tables("VaPDetail")) Is Nothing) Then
                MyBase.Tables.Add(New VaPDetailDataTable(ds.Tables("VaPDetail")))
            End If
            If (Not (ds.Tables("VaPSoucet")) Is Nothing) Then
                MyBase.Tables.Add(New VaPSoucetDataTable(ds.Tables("VaPSoucet")))
            End If
            If (Not (ds.Tables("Komise")) Is Nothing) Then
                MyBase.Tables.Add(New KomiseDataTable(ds.Tables("Komise")))
            End If
            If (Not (ds.Tables("Komise1")) Is Nothing) Then
                MyBase.Tables.Add(New Komise1DataTable(ds.Tables("Komise1")))
            End If
            If (Not (ds.Tables("Komise2")) Is Nothing) Then
                MyBase.Tables.Add(New Komise2DataTable(ds.Tables("Komise2")))
            End If
            If (Not (ds.Tables("KomisePredmet")) Is Nothing) Then
                MyBase.Tables.Add(New KomisePredmetDataTable(ds.Tables("KomisePredmet")))
            End If
            If (Not (ds.Tables("KomiseSoucet")) Is Nothing) Then
                MyBase.Tables.Add(New KomiseSoucetDataTable(ds.Tables("KomiseSoucet")))
            End If
            If (Not (ds.Tables("KomiseDetail")) Is Nothing) Then
                MyBase.Tables.Add(New KomiseDetailDataTable(ds.Tables("KomiseDetail")))
            End If
            If (Not (ds.Tables("Maloobchod")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodDataTable(ds.Tables("Maloobchod")))
            End If
            If (Not (ds.Tables("Maloobchod1")) Is Nothing) Then
                MyBase.Tables.Add(New Maloobchod1DataTable(ds.Tables("Maloobchod1")))
            End If
            If (Not (ds.Tables("MaloobchodPredmet")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodPredmetDataTable(ds.Tables("MaloobchodPredmet")))
            End If
            If (Not (ds.Tables("MaloobchodKosik")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodKosikDataTable(ds.Tables("MaloobchodKosik")))
            End If
            If (Not (ds.Tables("MaloobchodKosik1")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodKosik1DataTable(ds.Tables("MaloobchodKosik1")))
            End If
            If (Not (ds.Tables("MaloobchodSkupiny")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodSkupinyDataTable(ds.Tables("MaloobchodSkupiny")))
            End If
            If (Not (ds.Tables("IDZastavarna1")) Is Nothing) Then
                MyBase.Tables.Add(New IDZastavarna1DataTable(ds.Tables("IDZastavarna1")))
            End If
            If (Not (ds.Tables("IDAdresar1")) Is Nothing) Then
                MyBase.Tables.Add(New IDAdresar1DataTable(ds.Tables("IDAdresar1")))
            End If
            If (Not (ds.Tables("IDPokladny1")) Is Nothing) Then
                MyBase.Tables.Add(New IDPokladny1DataTable(ds.Tables("IDPokladny1")))
            End If
            If (Not (ds.Tables("IDVaP1")) Is Nothing) Then
                MyBase.Tables.Add(New IDVaP1DataTable(ds.Tables("IDVaP1")))
            End If
            If (Not (ds.Tables("IDKomise1")) Is Nothing) Then
                MyBase.Tables.Add(New IDKomise1DataTable(ds.Tables("IDKomise1")))
            End If
            If (Not (ds.Tables("IDMal1")) Is Nothing) Then
                MyBase.Tables.Add(New IDMal1DataTable(ds.Tables("IDMal1")))
            End If
            If (Not (ds.Tables("MaloobchodNahled")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodNahledDataTable(ds.Tables("MaloobchodNahled")))
            End If
            If (Not (ds.Tables("MaloobchodNahledSum")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodNahledSumDataTable(ds.Tables("MaloobchodNahledSum")))
            End If
            If (Not (ds.Tables("Maloobchod1Sum")) Is Nothing) Then
                MyBase.Tables.Add(New Maloobchod1SumDataTable(ds.Tables("Maloobchod1Sum")))
            End If
            If (Not (ds.Tables("MaloobchodZrusit")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodZrusitDataTable(ds.Tables("MaloobchodZrusit")))
            End If
            If (Not (ds.Tables("MaloobchodNovy")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodNovyDataTable(ds.Tables("MaloobchodNovy")))
            End If
            If (Not (ds.Tables("MaloobchodNovySum")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodNovySumDataTable(ds.Tables("MaloobchodNovySum")))
            End If
            If (Not (ds.Tables("MaloobchodDodavatele")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodDodavateleDataTable(ds.Tables("MaloobchodDodavatele")))
            End If
            If (Not (ds.Tables("MaloobchodSkupiny1")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodSkupiny1DataTable(ds.Tables("MaloobchodSkupiny1")))
            End If
            If (Not (ds.Tables("MaloobchodPredmet2")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodPredmet2DataTable(ds.Tables("MaloobchodPredmet2")))
            End If
            If (Not (ds.Tables("ZastavarnaPropad")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaPropadDataTable(ds.Tables("ZastavarnaPropad")))
            End If
            If (Not (ds.Tables("ZastavarnaPrevodVaP")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaPrevodVaPDataTable(ds.Tables("ZastavarnaPrevodVaP")))
            End If
            If (Not (ds.Tables("Dochazka")) Is Nothing) Then
                MyBase.Tables.Add(New DochazkaDataTable(ds.Tables("Dochazka")))
            End If
            If (Not (ds.Tables("Dochazka1")) Is Nothing) Then
                MyBase.Tables.Add(New Dochazka1DataTable(ds.Tables("Dochazka1")))
            End If
            If (Not (ds.Tables("Dochazka2")) Is Nothing) Then
                MyBase.Tables.Add(New Dochazka2DataTable(ds.Tables("Dochazka2")))
            End If
            If (Not (ds.Tables("ZastavarnaKovy")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaKovyDataTable(ds.Tables("ZastavarnaKovy")))
            End If
            If (Not (ds.Tables("VaPKovy")) Is Nothing) Then
                MyBase.Tables.Add(New VaPKovyDataTable(ds.Tables("VaPKovy")))
            End If
            If (Not (ds.Tables("KomiseKovy")) Is Nothing) Then
                MyBase.Tables.Add(New KomiseKovyDataTable(ds.Tables("KomiseKovy")))
            End If
            If (Not (ds.Tables("ZastavarnaKovy1")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaKovy1DataTable(ds.Tables("ZastavarnaKovy1")))
            End If
            If (Not (ds.Tables("ZastavarnaKovy2")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaKovy2DataTable(ds.Tables("ZastavarnaKovy2")))
            End If
            If (Not (ds.Tables("VaPKovy1")) Is Nothing) Then
                MyBase.Tables.Add(New VaPKovy1DataTable(ds.Tables("VaPKovy1")))
            End If
            If (Not (ds.Tables("VaPKovy2")) Is Nothing) Then
                MyBase.Tables.Add(New VaPKovy2DataTable(ds.Tables("VaPKovy2")))
            End If
            If (Not (ds.Tables("KomiseKovy1")) Is Nothing) Then
                MyBase.Tables.Add(New KomiseKovy1DataTable(ds.Tables("KomiseKovy1")))
            End If
            If (Not (ds.Tables("KomiseKovy2")) Is Nothing) Then
                MyBase.Tables.Add(New KomiseKovy2DataTable(ds.Tables("KomiseKovy2")))
            End If
            If (Not (ds.Tables("ZastavarnaKovy3")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaKovy3DataTable(ds.Tables("ZastavarnaKovy3")))
            End If
            If (Not (ds.Tables("VaPKovy3")) Is Nothing) Then
                MyBase.Tables.Add(New VaPKovy3DataTable(ds.Tables("VaPKovy3")))
            End If
            If (Not (ds.Tables("KomiseKovy3")) Is Nothing) Then
                MyBase.Tables.Add(New KomiseKovy3DataTable(ds.Tables("KomiseKovy3")))
            End If
            If (Not (ds.Tables("ZastvarnaVysledky")) Is Nothing) Then
                MyBase.Tables.Add(New ZastvarnaVysledkyDataTable(ds.Tables("ZastvarnaVysledky")))
            End If
            If (Not (ds.Tables("ZastvarnaVysledky1")) Is Nothing) Then
                MyBase.Tables.Add(New ZastvarnaVysledky1DataTable(ds.Tables("ZastvarnaVysledky1")))
            End If
            If (Not (ds.Tables("VaPVysledky")) Is Nothing) Then
                MyBase.Tables.Add(New VaPVysledkyDataTable(ds.Tables("VaPVysledky")))
            End If
            If (Not (ds.Tables("VaPVysledky1")) Is Nothing) Then
                MyBase.Tables.Add(New VaPVysledky1DataTable(ds.Tables("VaPVysledky1")))
            End If
            If (Not (ds.Tables("KomiseVysledky")) Is Nothing) Then
                MyBase.Tables.Add(New KomiseVysledkyDataTable(ds.Tables("KomiseVysledky")))
            End If
            If (Not (ds.Tables("KomiseVysledky1")) Is Nothing) Then
                MyBase.Tables.Add(New KomiseVysledky1DataTable(ds.Tables("KomiseVysledky1")))
            End If
            If (Not (ds.Tables("MaloobchodVysledky")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodVysledkyDataTable(ds.Tables("MaloobchodVysledky")))
            End If
            If (Not (ds.Tables("MaloobchodVysledky1")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodVysledky1DataTable(ds.Tables("MaloobchodVysledky1")))
            End If
            If (Not (ds.Tables("SluzbySoupis")) Is Nothing) Then
                MyBase.Tables.Add(New SluzbySoupisDataTable(ds.Tables("SluzbySoupis")))
            End If
            If (Not (ds.Tables("SluzbyKosik")) Is Nothing) Then
                MyBase.Tables.Add(New SluzbyKosikDataTable(ds.Tables("SluzbyKosik")))
            End If
            If (Not (ds.Tables("Sluzby")) Is Nothing) Then
                MyBase.Tables.Add(New SluzbyDataTable(ds.Tables("Sluzby")))
            End If
            If (Not (ds.Tables("SluzbySoupis1")) Is Nothing) Then
                MyBase.Tables.Add(New SluzbySoupis1DataTable(ds.Tables("SluzbySoupis1")))
            End If
            If (Not (ds.Tables("SluzbyKosik1")) Is Nothing) Then
                MyBase.Tables.Add(New SluzbyKosik1DataTable(ds.Tables("SluzbyKosik1")))
            End If
            If (Not (ds.Tables("Sluzby1")) Is Nothing) Then
                MyBase.Tables.Add(New Sluzby1DataTable(ds.Tables("Sluzby1")))
            End If
            If (Not (ds.Tables("Sluzby2")) Is Nothing) Then
                MyBase.Tables.Add(New Sluzby2DataTable(ds.Tables("Sluzby2")))
            End If
            If (Not (ds.Tables("SluzbySoupis2")) Is Nothing) Then
                MyBase.Tables.Add(New SluzbySoupis2DataTable(ds.Tables("SluzbySoupis2")))
            End If
            If (Not (ds.Tables("SluzbySoupis3")) Is Nothing) Then
                MyBase.Tables.Add(New SluzbySoupis3DataTable(ds.Tables("SluzbySoupis3")))
            End If
            If (Not (ds.Tables("Pokladna1")) Is Nothing) Then
                MyBase.Tables.Add(New Pokladna1DataTable(ds.Tables("Pokladna1")))
            End If
            If (Not (ds.Tables("ZastavarnaImport")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaImportDataTable(ds.Tables("ZastavarnaImport")))
            End If
            If (Not (ds.Tables("Adresar1")) Is Nothing) Then
                MyBase.Tables.Add(New Adresar1DataTable(ds.Tables("Adresar1")))
            End If
            If (Not (ds.Tables("VaPImport")) Is Nothing) Then
                MyBase.Tables.Add(New VaPImportDataTable(ds.Tables("VaPImport")))
            End If
            If (Not (ds.Tables("KomiseImport")) Is Nothing) Then
                MyBase.Tables.Add(New KomiseImportDataTable(ds.Tables("KomiseImport")))
            End If
            If (Not (ds.Tables("PokladnaImport")) Is Nothing) Then
                MyBase.Tables.Add(New PokladnaImportDataTable(ds.Tables("PokladnaImport")))
            End If
            If (Not (ds.Tables("MaloobchodImport")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodImportDataTable(ds.Tables("MaloobchodImport")))
            End If
            If (Not (ds.Tables("DnuZastavyVIP1")) Is Nothing) Then
                MyBase.Tables.Add(New DnuZastavyVIP1DataTable(ds.Tables("DnuZastavyVIP1")))
            End If
            If (Not (ds.Tables("DnuZastavyVIP")) Is Nothing) Then
                MyBase.Tables.Add(New DnuZastavyVIPDataTable(ds.Tables("DnuZastavyVIP")))
            End If
            If (Not (ds.Tables("DochazkaImport")) Is Nothing) Then
                MyBase.Tables.Add(New DochazkaImportDataTable(ds.Tables("DochazkaImport")))
            End If
            If (Not (ds.Tables("DochazkaImport2")) Is Nothing) Then
                MyBase.Tables.Add(New DochazkaImport2DataTable(ds.Tables("DochazkaImport2")))
            End If
            If (Not (ds.Tables("ZastavarnaImport2")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaImport2DataTable(ds.Tables("ZastavarnaImport2")))
            End If
            If (Not (ds.Tables("Hodnoceni")) Is Nothing) Then
                MyBase.Tables.Add(New HodnoceniDataTable(ds.Tables("Hodnoceni")))
            End If
            If (Not (ds.Tables("MaloobchodDodavatele1")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodDodavatele1DataTable(ds.Tables("MaloobchodDodavatele1")))
            End If
            If (Not (ds.Tables("MaloobchodSkupinyID")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodSkupinyIDDataTable(ds.Tables("MaloobchodSkupinyID")))
            End If
            If (Not (ds.Tables("SluzbySoupisID")) Is Nothing) Then
                MyBase.Tables.Add(New SluzbySoupisIDDataTable(ds.Tables("SluzbySoupisID")))
            End If
            If (Not (ds.Tables("PrehratDatabazi")) Is Nothing) Then
                MyBase.Tables.Add(New PrehratDatabaziDataTable(ds.Tables("PrehratDatabazi")))
            End If
            If (Not (ds.Tables("PrehratDatabazi1")) Is Nothing) Then
                MyBase.Tables.Add(New PrehratDatabazi1DataTable(ds.Tables("PrehratDatabazi1")))
            End If
            If (Not (ds.Tables("MaloobchodPredmet3")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodPredmet3DataTable(ds.Tables("MaloobchodPredmet3")))
            End If
            If (Not (ds.Tables("Maloobchod2")) Is Nothing) Then
                MyBase.Tables.Add(New Maloobchod2DataTable(ds.Tables("Maloobchod2")))
            End If
            If (Not (ds.Tables("MaloobchodSkladem")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodSklademDataTable(ds.Tables("MaloobchodSkladem")))
            End If
            If (Not (ds.Tables("MaloobchodSkladem1")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodSkladem1DataTable(ds.Tables("MaloobchodSkladem1")))
            End If
            If (Not (ds.Tables("MaloobchodProdej")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodProdejDataTable(ds.Tables("MaloobchodProdej")))
            End If
            If (Not (ds.Tables("MaloobchodProdej1")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodProdej1DataTable(ds.Tables("MaloobchodProdej1")))
            End If
            If (Not (ds.Tables("MaloobchodFaktura")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodFakturaDataTable(ds.Tables("MaloobchodFaktura")))
            End If
            If (Not (ds.Tables("MaloobchodFaktura1")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodFaktura1DataTable(ds.Tables("MaloobchodFaktura1")))
            End If
            If (Not (ds.Tables("ZastavarnaSmlTyp")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaSmlTypDataTable(ds.Tables("ZastavarnaSmlTyp")))
            End If
            If (Not (ds.Tables("MaloobchodSklad")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodSkladDataTable(ds.Tables("MaloobchodSklad")))
            End If
            If (Not (ds.Tables("ZastvarnaVysledky11")) Is Nothing) Then
                MyBase.Tables.Add(New ZastvarnaVysledky11DataTable(ds.Tables("ZastvarnaVysledky11")))
            End If
            If (Not (ds.Tables("VaP3")) Is Nothing) Then
                MyBase.Tables.Add(New VaP3DataTable(ds.Tables("VaP3")))
            End If
            If (Not (ds.Tables("ZastavrnaVysledkyZruseno")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavrnaVysledkyZrusenoDataTable(ds.Tables("ZastavrnaVysledkyZruseno")))
            End If
            If (Not (ds.Tables("ZastavarnaVysledkyPrevedeno")) Is Nothing) Then
                MyBase.Tables.Add(New ZastavarnaVysledkyPrevedenoDataTable(ds.Tables("ZastavarnaVysledkyPrevedeno")))
            End If
            If (Not (ds.Tables("VaPVysledkyZruseno")) Is Nothing) Then
                MyBase.Tables.Add(New VaPVysledkyZrusenoDataTable(ds.Tables("VaPVysledkyZruseno")))
            End If
            If (Not (ds.Tables("KomiseVysledky2")) Is Nothing) Then
                MyBase.Tables.Add(New KomiseVysledky2DataTable(ds.Tables("KomiseVysledky2")))
            End If
            If (Not (ds.Tables("KomiseVysledky21")) Is Nothing) Then
                MyBase.Tables.Add(New KomiseVysledky21DataTable(ds.Tables("KomiseVysledky21")))
            End If
            If (Not (ds.Tables("VaPVysledkySkladem")) Is Nothing) Then
                MyBase.Tables.Add(New VaPVysledkySklademDataTable(ds.Tables("VaPVysledkySkladem")))
            End If
            If (Not (ds.Tables("MaloobchodVysledky11")) Is Nothing) Then
                MyBase.Tables.Add(New MaloobchodVysledky11DataTable(ds.Tables("MaloobchodVysledky11")))
            End If
            If (Not (ds.Tables("PokladnaSum")) Is Nothing) Then
                MyBase.Tables.Add(New PokladnasumDataTable(ds.Tables("PokladnaSum")))
            End If
            If (Not (ds.Tables("VysledkyPokladnaUroky")) Is Nothing) Then
                MyBase.Tables.Add(New VysledkyPokladnaUrokyDataTable(ds.Tables("VysledkyPokladnaUroky")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
