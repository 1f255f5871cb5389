Option Strict Off
Option Explicit On

Namespace _MyDatabase_1DataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _adresar1TableAdapter As Adresar1TableAdapter
        
        Private _adresarTableAdapter As AdresarTableAdapter
        
        Private _dnuZastavy1TableAdapter As DnuZastavy1TableAdapter
        
        Private _dnuZastavyTableAdapter As DnuZastavyTableAdapter
        
        Private _dnuZastavyVIP1TableAdapter As DnuZastavyVIP1TableAdapter
        
        Private _dnuZastavyVIPTableAdapter As DnuZastavyVIPTableAdapter
        
        Private _dochazka2TableAdapter As Dochazka2TableAdapter
        
        Private _dochazkaImport2TableAdapter As DochazkaImport2TableAdapter
        
        Private _dochazkaImportTableAdapter As DochazkaImportTableAdapter
        
        Private _dochazkaTableAdapter As DochazkaTableAdapter
        
        Private _hodnoceniTableAdapter As HodnoceniTableAdapter
        
        Private _iD_CislaTableAdapter As ID_CislaTableAdapter
        
        Private _infoFyTableAdapter As InfoFyTableAdapter
        
        Private _komise2TableAdapter As Komise2TableAdapter
        
        Private _komiseImportTableAdapter As KomiseImportTableAdapter
        
        Private _maloobchod1TableAdapter As Maloobchod1TableAdapter
        
        Private _maloobchod2TableAdapter As Maloobchod2TableAdapter
        
        Private _maloobchodDodavateleTableAdapter As MaloobchodDodavateleTableAdapter
        
        Private _maloobchodFakturaTableAdapter As MaloobchodFakturaTableAdapter
        
        Private _maloobchodImportTableAdapter As MaloobchodImportTableAdapter
        
        Private _maloobchodKosikTableAdapter As MaloobchodKosikTableAdapter
        
        Private _maloobchodNovyTableAdapter As MaloobchodNovyTableAdapter
        
        Private _maloobchodPredmetTableAdapter As MaloobchodPredmetTableAdapter
        
        Private _maloobchodProdejTableAdapter As MaloobchodProdejTableAdapter
        
        Private _maloobchodSklademTableAdapter As MaloobchodSklademTableAdapter
        
        Private _maloobchodSkupiny1TableAdapter As MaloobchodSkupiny1TableAdapter
        
        Private _maloobchodSkupinyTableAdapter As MaloobchodSkupinyTableAdapter
        
        Private _maloobchodZrusitTableAdapter As MaloobchodZrusitTableAdapter
        
        Private _nastaveniTableAdapter As NastaveniTableAdapter
        
        Private _opravneniTableAdapter As OpravneniTableAdapter
        
        Private _pokladna1TableAdapter As Pokladna1TableAdapter
        
        Private _pokladnaImportTableAdapter As PokladnaImportTableAdapter
        
        Private _pokladnaPoznamkyTableAdapter As PokladnaPoznamkyTableAdapter
        
        Private _pokladnaTableAdapter As PokladnaTableAdapter
        
        Private _prehratDatabaziTableAdapter As PrehratDatabaziTableAdapter
        
        Private _skupinyTableAdapter As SkupinyTableAdapter
        
        Private _sluzby1TableAdapter As Sluzby1TableAdapter
        
        Private _sluzbyKosikTableAdapter As SluzbyKosikTableAdapter
        
        Private _sluzbySoupis2TableAdapter As SluzbySoupis2TableAdapter
        
        Private _sluzbySoupis3TableAdapter As SluzbySoupis3TableAdapter
        
        Private _sluzbySoupisTableAdapter As SluzbySoupisTableAdapter
        
        Private _sluzbyTableAdapter As SluzbyTableAdapter
        
        Private _vaP2TableAdapter As VaP2TableAdapter
        
        Private _vaP3TableAdapter As VaP3TableAdapter
        
        Private _vaPImportTableAdapter As VaPImportTableAdapter
        
        Private _zastavarna2TableAdapter As Zastavarna2TableAdapter
        
        Private _zastavarnaImportTableAdapter As ZastavarnaImportTableAdapter
        
        Private _zastavarnaPrevodVaPTableAdapter As ZastavarnaPrevodVaPTableAdapter
        
        Private _zastavarnaPropadTableAdapter As ZastavarnaPropadTableAdapter
        
        Private _zastavarnaSmlTypTableAdapter As ZastavarnaSmlTypTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Adresar1TableAdapter() As Adresar1TableAdapter
            Get
                Return Me._adresar1TableAdapter
            End Get
            Set
                Me._adresar1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdresarTableAdapter() As AdresarTableAdapter
            Get
                Return Me._adresarTableAdapter
            End Get
            Set
                Me._adresarTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DnuZastavy1TableAdapter() As DnuZastavy1TableAdapter
            Get
                Return Me._dnuZastavy1TableAdapter
            End Get
            Set
                Me._dnuZastavy1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DnuZastavyTableAdapter() As DnuZastavyTableAdapter
            Get
                Return Me._dnuZastavyTableAdapter
            End Get
            Set
                Me._dnuZastavyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DnuZastavyVIP1TableAdapter() As DnuZastavyVIP1TableAdapter
            Get
                Return Me._dnuZastavyVIP1TableAdapter
            End Get
            Set
                Me._dnuZastavyVIP1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DnuZastavyVIPTableAdapter() As DnuZastavyVIPTableAdapter
            Get
                Return Me._dnuZastavyVIPTableAdapter
            End Get
            Set
                Me._dnuZastavyVIPTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dochazka2TableAdapter() As Dochazka2TableAdapter
            Get
                Return Me._dochazka2TableAdapter
            End Get
            Set
                Me._dochazka2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DochazkaImport2TableAdapter() As DochazkaImport2TableAdapter
            Get
                Return Me._dochazkaImport2TableAdapter
            End Get
            Set
                Me._dochazkaImport2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DochazkaImportTableAdapter() As DochazkaImportTableAdapter
            Get
                Return Me._dochazkaImportTableAdapter
            End Get
            Set
                Me._dochazkaImportTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DochazkaTableAdapter() As DochazkaTableAdapter
            Get
                Return Me._dochazkaTableAdapter
            End Get
            Set
                Me._dochazkaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HodnoceniTableAdapter() As HodnoceniTableAdapter
            Get
                Return Me._hodnoceniTableAdapter
            End Get
            Set
                Me._hodnoceniTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_CislaTableAdapter() As ID_CislaTableAdapter
            Get
                Return Me._iD_CislaTableAdapter
            End Get
            Set
                Me._iD_CislaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InfoFyTableAdapter() As InfoFyTableAdapter
            Get
                Return Me._infoFyTableAdapter
            End Get
            Set
                Me._infoFyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Komise2TableAdapter() As Komise2TableAdapter
            Get
                Return Me._komise2TableAdapter
            End Get
            Set
                Me._komise2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KomiseImportTableAdapter() As KomiseImportTableAdapter
            Get
                Return Me._komiseImportTableAdapter
            End Get
            Set
                Me._komiseImportTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Maloobchod1TableAdapter() As Maloobchod1TableAdapter
            Get
                Return Me._maloobchod1TableAdapter
            End Get
            Set
                Me._maloobchod1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Maloobchod2TableAdapter() As Maloobchod2TableAdapter
            Get
                Return Me._maloobchod2TableAdapter
            End Get
            Set
                Me._maloobchod2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaloobchodDodavateleTableAdapter() As MaloobchodDodavateleTableAdapter
            Get
                Return Me._maloobchodDodavateleTableAdapter
            End Get
            Set
                Me._maloobchodDodavateleTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaloobchodFakturaTableAdapter() As MaloobchodFakturaTableAdapter
            Get
                Return Me._maloobchodFakturaTableAdapter
            End Get
            Set
                Me._maloobchodFakturaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaloobchodImportTableAdapter() As MaloobchodImportTableAdapter
            Get
                Return Me._maloobchodImportTableAdapter
            End Get
            Set
                Me._maloobchodImportTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaloobchodKosikTableAdapter() As MaloobchodKosikTableAdapter
            Get
                Return Me._maloobchodKosikTableAdapter
            End Get
            Set
                Me._maloobchodKosikTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaloobchodNovyTableAdapter() As MaloobchodNovyTableAdapter
            Get
                Return Me._maloobchodNovyTableAdapter
            End Get
            Set
                Me._maloobchodNovyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaloobchodPredmetTableAdapter() As MaloobchodPredmetTableAdapter
            Get
                Return Me._maloobchodPredmetTableAdapter
            End Get
            Set
                Me._maloobchodPredmetTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaloobchodProdejTableAdapter() As MaloobchodProdejTableAdapter
            Get
                Return Me._maloobchodProdejTableAdapter
            End Get
            Set
                Me._maloobchodProdejTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaloobchodSklademTableAdapter() As MaloobchodSklademTableAdapter
            Get
                Return Me._maloobchodSklademTableAdapter
            End Get
            Set
                Me._maloobchodSklademTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaloobchodSkupiny1TableAdapter() As MaloobchodSkupiny1TableAdapter
            Get
                Return Me._maloobchodSkupiny1TableAdapter
            End Get
            Set
                Me._maloobchodSkupiny1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaloobchodSkupinyTableAdapter() As MaloobchodSkupinyTableAdapter
            Get
                Return Me._maloobchodSkupinyTableAdapter
            End Get
            Set
                Me._maloobchodSkupinyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaloobchodZrusitTableAdapter() As MaloobchodZrusitTableAdapter
            Get
                Return Me._maloobchodZrusitTableAdapter
            End Get
            Set
                Me._maloobchodZrusitTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NastaveniTableAdapter() As NastaveniTableAdapter
            Get
                Return Me._nastaveniTableAdapter
            End Get
            Set
                Me._nastaveniTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpravneniTableAdapter() As OpravneniTableAdapter
            Get
                Return Me._opravneniTableAdapter
            End Get
            Set
                Me._opravneniTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pokladna1TableAdapter() As Pokladna1TableAdapter
            Get
                Return Me._pokladna1TableAdapter
            End Get
            Set
                Me._pokladna1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PokladnaImportTableAdapter() As PokladnaImportTableAdapter
            Get
                Return Me._pokladnaImportTableAdapter
            End Get
            Set
                Me._pokladnaImportTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PokladnaPoznamkyTableAdapter() As PokladnaPoznamkyTableAdapter
            Get
                Return Me._pokladnaPoznamkyTableAdapter
            End Get
            Set
                Me._pokladnaPoznamkyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PokladnaTableAdapter() As PokladnaTableAdapter
            Get
                Return Me._pokladnaTableAdapter
            End Get
            Set
                Me._pokladnaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrehratDatabaziTableAdapter() As PrehratDatabaziTableAdapter
            Get
                Return Me._prehratDatabaziTableAdapter
            End Get
            Set
                Me._prehratDatabaziTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SkupinyTableAdapter() As SkupinyTableAdapter
            Get
                Return Me._skupinyTableAdapter
            End Get
            Set
                Me._skupinyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sluzby1TableAdapter() As Sluzby1TableAdapter
            Get
                Return Me._sluzby1TableAdapter
            End Get
            Set
                Me._sluzby1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SluzbyKosikTableAdapter() As SluzbyKosikTableAdapter
            Get
                Return Me._sluzbyKosikTableAdapter
            End Get
            Set
                Me._sluzbyKosikTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SluzbySoupis2TableAdapter() As SluzbySoupis2TableAdapter
            Get
                Return Me._sluzbySoupis2TableAdapter
            End Get
            Set
                Me._sluzbySoupis2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SluzbySoupis3TableAdapter() As SluzbySoupis3TableAdapter
            Get
                Return Me._sluzbySoupis3TableAdapter
            End Get
            Set
                Me._sluzbySoupis3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SluzbySoupisTableAdapter() As SluzbySoupisTableAdapter
            Get
                Return Me._sluzbySoupisTableAdapter
            End Get
            Set
                Me._sluzbySoupisTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SluzbyTableAdapter() As SluzbyTableAdapter
            Get
                Return Me._sluzbyTableAdapter
            End Get
            Set
                Me._sluzbyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VaP2TableAdapter() As VaP2TableAdapter
            Get
                Return Me._vaP2TableAdapter
            End Get
            Set
                Me._vaP2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VaP3TableAdapter() As VaP3TableAdapter
            Get
                Return Me._vaP3TableAdapter
            End Get
            Set
                Me._vaP3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VaPImportTableAdapter() As VaPImportTableAdapter
            Get
                Return Me._vaPImportTableAdapter
            End Get
            Set
                Me._vaPImportTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zastavarna2TableAdapter() As Zastavarna2TableAdapter
            Get
                Return Me._zastavarna2TableAdapter
            End Get
            Set
                Me._zastavarna2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZastavarnaImportTableAdapter() As ZastavarnaImportTableAdapter
            Get
                Return Me._zastavarnaImportTableAdapter
            End Get
            Set
                Me._zastavarnaImportTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZastavarnaPrevodVaPTableAdapter() As ZastavarnaPrevodVaPTableAdapter
            Get
                Return Me._zastavarnaPrevodVaPTableAdapter
            End Get
            Set
                Me._zastavarnaPrevodVaPTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZastavarnaPropadTableAdapter() As ZastavarnaPropadTableAdapter
            Get
                Return Me._zastavarnaPropadTableAdapter
            End Get
            Set
                Me._zastavarnaPropadTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZastavarnaSmlTypTableAdapter() As ZastavarnaSmlTypTableAdapter
            Get
                Return Me._zastavarnaSmlTypTableAdapter
            End Get
            Set
                Me._zastavarnaSmlTypTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
