Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub OpravneniRowChangeEventHandler(ByVal sender As Object, ByVal e As OpravneniRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub NastaveniRowChangeEventHandler(ByVal sender As Object, ByVal e As NastaveniRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AdresarRowChangeEventHandler(ByVal sender As Object, ByVal e As AdresarRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaRowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Zastavarna1RowChangeEventHandler(ByVal sender As Object, ByVal e As Zastavarna1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub InfoFyRowChangeEventHandler(ByVal sender As Object, ByVal e As InfoFyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PokladnaRowChangeEventHandler(ByVal sender As Object, ByVal e As PokladnaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SkupinyRowChangeEventHandler(ByVal sender As Object, ByVal e As SkupinyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PokladnaPoznamkyRowChangeEventHandler(ByVal sender As Object, ByVal e As PokladnaPoznamkyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaPredmetRowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaPredmetRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DnuZastavyRowChangeEventHandler(ByVal sender As Object, ByVal e As DnuZastavyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Zastavarna2RowChangeEventHandler(ByVal sender As Object, ByVal e As Zastavarna2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaSoucetRowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaSoucetRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZakaznikSouctyRowChangeEventHandler(ByVal sender As Object, ByVal e As ZakaznikSouctyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaDetailRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DnuZastavy1RowChangeEventHandler(ByVal sender As Object, ByVal e As DnuZastavy1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub _ID_CislaRowChangeEventHandler(ByVal sender As Object, ByVal e As _ID_CislaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaKopieRowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaKopieRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaPRowChangeEventHandler(ByVal sender As Object, ByVal e As VaPRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaP1RowChangeEventHandler(ByVal sender As Object, ByVal e As VaP1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaP2RowChangeEventHandler(ByVal sender As Object, ByVal e As VaP2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaPPredmetRowChangeEventHandler(ByVal sender As Object, ByVal e As VaPPredmetRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaPDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As VaPDetailRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaPSoucetRowChangeEventHandler(ByVal sender As Object, ByVal e As VaPSoucetRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KomiseRowChangeEventHandler(ByVal sender As Object, ByVal e As KomiseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Komise1RowChangeEventHandler(ByVal sender As Object, ByVal e As Komise1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Komise2RowChangeEventHandler(ByVal sender As Object, ByVal e As Komise2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KomisePredmetRowChangeEventHandler(ByVal sender As Object, ByVal e As KomisePredmetRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KomiseSoucetRowChangeEventHandler(ByVal sender As Object, ByVal e As KomiseSoucetRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KomiseDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As KomiseDetailRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Maloobchod1RowChangeEventHandler(ByVal sender As Object, ByVal e As Maloobchod1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodPredmetRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodPredmetRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodKosikRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodKosikRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodKosik1RowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodKosik1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodSkupinyRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodSkupinyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub IDZastavarna1RowChangeEventHandler(ByVal sender As Object, ByVal e As IDZastavarna1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub IDAdresar1RowChangeEventHandler(ByVal sender As Object, ByVal e As IDAdresar1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub IDPokladny1RowChangeEventHandler(ByVal sender As Object, ByVal e As IDPokladny1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub IDVaP1RowChangeEventHandler(ByVal sender As Object, ByVal e As IDVaP1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub IDKomise1RowChangeEventHandler(ByVal sender As Object, ByVal e As IDKomise1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub IDMal1RowChangeEventHandler(ByVal sender As Object, ByVal e As IDMal1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodNahledRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodNahledRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodNahledSumRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodNahledSumRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Maloobchod1SumRowChangeEventHandler(ByVal sender As Object, ByVal e As Maloobchod1SumRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodZrusitRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodZrusitRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodNovyRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodNovyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodNovySumRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodNovySumRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodDodavateleRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodDodavateleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodSkupiny1RowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodSkupiny1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodPredmet2RowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodPredmet2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaPropadRowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaPropadRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaPrevodVaPRowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaPrevodVaPRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DochazkaRowChangeEventHandler(ByVal sender As Object, ByVal e As DochazkaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Dochazka1RowChangeEventHandler(ByVal sender As Object, ByVal e As Dochazka1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Dochazka2RowChangeEventHandler(ByVal sender As Object, ByVal e As Dochazka2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaKovyRowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaKovyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaPKovyRowChangeEventHandler(ByVal sender As Object, ByVal e As VaPKovyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KomiseKovyRowChangeEventHandler(ByVal sender As Object, ByVal e As KomiseKovyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaKovy1RowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaKovy1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaKovy2RowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaKovy2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaPKovy1RowChangeEventHandler(ByVal sender As Object, ByVal e As VaPKovy1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaPKovy2RowChangeEventHandler(ByVal sender As Object, ByVal e As VaPKovy2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KomiseKovy1RowChangeEventHandler(ByVal sender As Object, ByVal e As KomiseKovy1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KomiseKovy2RowChangeEventHandler(ByVal sender As Object, ByVal e As KomiseKovy2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaKovy3RowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaKovy3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaPKovy3RowChangeEventHandler(ByVal sender As Object, ByVal e As VaPKovy3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KomiseKovy3RowChangeEventHandler(ByVal sender As Object, ByVal e As KomiseKovy3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastvarnaVysledkyRowChangeEventHandler(ByVal sender As Object, ByVal e As ZastvarnaVysledkyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastvarnaVysledky1RowChangeEventHandler(ByVal sender As Object, ByVal e As ZastvarnaVysledky1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaPVysledkyRowChangeEventHandler(ByVal sender As Object, ByVal e As VaPVysledkyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaPVysledky1RowChangeEventHandler(ByVal sender As Object, ByVal e As VaPVysledky1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KomiseVysledkyRowChangeEventHandler(ByVal sender As Object, ByVal e As KomiseVysledkyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KomiseVysledky1RowChangeEventHandler(ByVal sender As Object, ByVal e As KomiseVysledky1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodVysledkyRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodVysledkyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodVysledky1RowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodVysledky1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SluzbySoupisRowChangeEventHandler(ByVal sender As Object, ByVal e As SluzbySoupisRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SluzbyKosikRowChangeEventHandler(ByVal sender As Object, ByVal e As SluzbyKosikRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SluzbyRowChangeEventHandler(ByVal sender As Object, ByVal e As SluzbyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SluzbySoupis1RowChangeEventHandler(ByVal sender As Object, ByVal e As SluzbySoupis1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SluzbyKosik1RowChangeEventHandler(ByVal sender As Object, ByVal e As SluzbyKosik1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Sluzby1RowChangeEventHandler(ByVal sender As Object, ByVal e As Sluzby1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Sluzby2RowChangeEventHandler(ByVal sender As Object, ByVal e As Sluzby2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SluzbySoupis2RowChangeEventHandler(ByVal sender As Object, ByVal e As SluzbySoupis2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SluzbySoupis3RowChangeEventHandler(ByVal sender As Object, ByVal e As SluzbySoupis3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Pokladna1RowChangeEventHandler(ByVal sender As Object, ByVal e As Pokladna1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaImportRowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Adresar1RowChangeEventHandler(ByVal sender As Object, ByVal e As Adresar1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaPImportRowChangeEventHandler(ByVal sender As Object, ByVal e As VaPImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KomiseImportRowChangeEventHandler(ByVal sender As Object, ByVal e As KomiseImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PokladnaImportRowChangeEventHandler(ByVal sender As Object, ByVal e As PokladnaImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodImportRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DnuZastavyVIP1RowChangeEventHandler(ByVal sender As Object, ByVal e As DnuZastavyVIP1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DnuZastavyVIPRowChangeEventHandler(ByVal sender As Object, ByVal e As DnuZastavyVIPRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DochazkaImportRowChangeEventHandler(ByVal sender As Object, ByVal e As DochazkaImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DochazkaImport2RowChangeEventHandler(ByVal sender As Object, ByVal e As DochazkaImport2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaImport2RowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaImport2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub HodnoceniRowChangeEventHandler(ByVal sender As Object, ByVal e As HodnoceniRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodDodavatele1RowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodDodavatele1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodSkupinyIDRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodSkupinyIDRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SluzbySoupisIDRowChangeEventHandler(ByVal sender As Object, ByVal e As SluzbySoupisIDRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PrehratDatabaziRowChangeEventHandler(ByVal sender As Object, ByVal e As PrehratDatabaziRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PrehratDatabazi1RowChangeEventHandler(ByVal sender As Object, ByVal e As PrehratDatabazi1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodPredmet3RowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodPredmet3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Maloobchod2RowChangeEventHandler(ByVal sender As Object, ByVal e As Maloobchod2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodSklademRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodSklademRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodSkladem1RowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodSkladem1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodProdejRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodProdejRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodProdej1RowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodProdej1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodFakturaRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodFakturaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodFaktura1RowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodFaktura1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaSmlTypRowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaSmlTypRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodSkladRowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodSkladRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastvarnaVysledky11RowChangeEventHandler(ByVal sender As Object, ByVal e As ZastvarnaVysledky11RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaP3RowChangeEventHandler(ByVal sender As Object, ByVal e As VaP3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavrnaVysledkyZrusenoRowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavrnaVysledkyZrusenoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ZastavarnaVysledkyPrevedenoRowChangeEventHandler(ByVal sender As Object, ByVal e As ZastavarnaVysledkyPrevedenoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaPVysledkyZrusenoRowChangeEventHandler(ByVal sender As Object, ByVal e As VaPVysledkyZrusenoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KomiseVysledky2RowChangeEventHandler(ByVal sender As Object, ByVal e As KomiseVysledky2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KomiseVysledky21RowChangeEventHandler(ByVal sender As Object, ByVal e As KomiseVysledky21RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VaPVysledkySklademRowChangeEventHandler(ByVal sender As Object, ByVal e As VaPVysledkySklademRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MaloobchodVysledky11RowChangeEventHandler(ByVal sender As Object, ByVal e As MaloobchodVysledky11RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PokladnasumRowChangeEventHandler(ByVal sender As Object, ByVal e As PokladnasumRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VysledkyPokladnaUrokyRowChangeEventHandler(ByVal sender As Object, ByVal e As VysledkyPokladnaUrokyRowChangeEvent)
    
End Class
