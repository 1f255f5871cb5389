Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Komise2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Komise2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _ID_KomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_Komise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SmlouvaKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmlouvaKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DokladKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDokladKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumProdejeKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumProdejeKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumVyplaceniKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumVyplaceniKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DadumZruseniKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDadumZruseniKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumReklamaceKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumReklamaceKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumPrevoduKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumPrevoduKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodSkupinyKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodSkupinyKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodAdresareKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodAdresareKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PredmetKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPredmetKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PoznamkaKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamkaKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Poznamka2KomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamka2Komise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrislusenstviKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrislusenstviKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SerioveCisloKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerioveCisloKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StavKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStavKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RabatKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRabatKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DoporucenyKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoporucenyKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GramuKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGramuKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KcZaGramKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKcZaGramKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RyzostKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRyzostKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OstatniKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOstatniKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PocetKovuKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetKovuKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UctovalKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUctovalKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DnuKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDnuKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VIPKomiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIPKomise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Komise2Row
            Get
                Return CType(Me.Rows(index),Komise2Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddKomise2Row(ByVal row As Komise2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddKomise2Row(ByVal _ID_Komise As Integer, ByVal SmlouvaKomise As String, ByVal DokladKomise As String, ByVal DatumKomise As Date, ByVal DatumProdejeKomise As Date, ByVal DatumVyplaceniKomise As Date, ByVal DadumZruseniKomise As Date, ByVal DatumReklamaceKomise As Date, ByVal DatumPrevoduKomise As Date, ByVal KodSkupinyKomise As Integer, ByVal KodAdresareKomise As Integer, ByVal PredmetKomise As String, ByVal PoznamkaKomise As String, ByVal Poznamka2Komise As String, ByVal PrislusenstviKomise As String, ByVal SerioveCisloKomise As String, ByVal StavKomise As String, ByVal NakupKomise As Decimal, ByVal RabatKomise As Decimal, ByVal ProdejKomise As Decimal, ByVal DoporucenyKomise As Decimal, ByVal GramuKomise As Decimal, ByVal KcZaGramKomise As Decimal, ByVal RyzostKomise As String, ByVal OstatniKomise As String, ByVal PocetKovuKomise As Integer, ByVal UctovalKomise As String, ByVal DnuKomise As Integer, ByVal VIPKomise As String) As Komise2Row
            Dim rowKomise2Row As Komise2Row = CType(Me.NewRow,Komise2Row)
            Dim columnValuesArray() As Object = New Object() {_ID_Komise, SmlouvaKomise, DokladKomise, DatumKomise, DatumProdejeKomise, DatumVyplaceniKomise, DadumZruseniKomise, DatumReklamaceKomise, DatumPrevoduKomise, KodSkupinyKomise, KodAdresareKomise, PredmetKomise, PoznamkaKomise, Poznamka2Komise, PrislusenstviKomise, SerioveCisloKomise, StavKomise, NakupKomise, RabatKomise, ProdejKomise, DoporucenyKomise, GramuKomise, KcZaGramKomise, RyzostKomise, OstatniKomise, PocetKovuKomise, UctovalKomise, DnuKomise, VIPKomise}
            rowKomise2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowKomise2Row)
            Return rowKomise2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_ID_Komise(ByVal _ID_Komise As Integer) As Komise2Row
            Return CType(Me.Rows.Find(New Object() {_ID_Komise}),Komise2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Komise2DataTable = CType(MyBase.Clone,Komise2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Komise2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnID_Komise = MyBase.Columns("ID-Komise")
            Me.columnSmlouvaKomise = MyBase.Columns("SmlouvaKomise")
            Me.columnDokladKomise = MyBase.Columns("DokladKomise")
            Me.columnDatumKomise = MyBase.Columns("DatumKomise")
            Me.columnDatumProdejeKomise = MyBase.Columns("DatumProdejeKomise")
            Me.columnDatumVyplaceniKomise = MyBase.Columns("DatumVyplaceniKomise")
            Me.columnDadumZruseniKomise = MyBase.Columns("DadumZruseniKomise")
            Me.columnDatumReklamaceKomise = MyBase.Columns("DatumReklamaceKomise")
            Me.columnDatumPrevoduKomise = MyBase.Columns("DatumPrevoduKomise")
            Me.columnKodSkupinyKomise = MyBase.Columns("KodSkupinyKomise")
            Me.columnKodAdresareKomise = MyBase.Columns("KodAdresareKomise")
            Me.columnPredmetKomise = MyBase.Columns("PredmetKomise")
            Me.columnPoznamkaKomise = MyBase.Columns("PoznamkaKomise")
            Me.columnPoznamka2Komise = MyBase.Columns("Poznamka2Komise")
            Me.columnPrislusenstviKomise = MyBase.Columns("PrislusenstviKomise")
            Me.columnSerioveCisloKomise = MyBase.Columns("SerioveCisloKomise")
            Me.columnStavKomise = MyBase.Columns("StavKomise")
            Me.columnNakupKomise = MyBase.Columns("NakupKomise")
            Me.columnRabatKomise = MyBase.Columns("RabatKomise")
            Me.columnProdejKomise = MyBase.Columns("ProdejKomise")
            Me.columnDoporucenyKomise = MyBase.Columns("DoporucenyKomise")
            Me.columnGramuKomise = MyBase.Columns("GramuKomise")
            Me.columnKcZaGramKomise = MyBase.Columns("KcZaGramKomise")
            Me.columnRyzostKomise = MyBase.Columns("RyzostKomise")
            Me.columnOstatniKomise = MyBase.Columns("OstatniKomise")
            Me.columnPocetKovuKomise = MyBase.Columns("PocetKovuKomise")
            Me.columnUctovalKomise = MyBase.Columns("UctovalKomise")
            Me.columnDnuKomise = MyBase.Columns("DnuKomise")
            Me.columnVIPKomise = MyBase.Columns("VIPKomise")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnID_Komise = New Global.System.Data.DataColumn("ID-Komise", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Komise.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Komise")
            Me._columnID_Komise.ExtendedProperties.Add("Generator_UserColumnName", "ID-Komise")
            MyBase.Columns.Add(Me._columnID_Komise)
            Me.columnSmlouvaKomise = New Global.System.Data.DataColumn("SmlouvaKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmlouvaKomise)
            Me.columnDokladKomise = New Global.System.Data.DataColumn("DokladKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDokladKomise)
            Me.columnDatumKomise = New Global.System.Data.DataColumn("DatumKomise", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumKomise)
            Me.columnDatumProdejeKomise = New Global.System.Data.DataColumn("DatumProdejeKomise", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumProdejeKomise)
            Me.columnDatumVyplaceniKomise = New Global.System.Data.DataColumn("DatumVyplaceniKomise", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumVyplaceniKomise)
            Me.columnDadumZruseniKomise = New Global.System.Data.DataColumn("DadumZruseniKomise", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDadumZruseniKomise)
            Me.columnDatumReklamaceKomise = New Global.System.Data.DataColumn("DatumReklamaceKomise", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumReklamaceKomise)
            Me.columnDatumPrevoduKomise = New Global.System.Data.DataColumn("DatumPrevoduKomise", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumPrevoduKomise)
            Me.columnKodSkupinyKomise = New Global.System.Data.DataColumn("KodSkupinyKomise", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodSkupinyKomise)
            Me.columnKodAdresareKomise = New Global.System.Data.DataColumn("KodAdresareKomise", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodAdresareKomise)
            Me.columnPredmetKomise = New Global.System.Data.DataColumn("PredmetKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredmetKomise)
            Me.columnPoznamkaKomise = New Global.System.Data.DataColumn("PoznamkaKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamkaKomise)
            Me.columnPoznamka2Komise = New Global.System.Data.DataColumn("Poznamka2Komise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamka2Komise)
            Me.columnPrislusenstviKomise = New Global.System.Data.DataColumn("PrislusenstviKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrislusenstviKomise)
            Me.columnSerioveCisloKomise = New Global.System.Data.DataColumn("SerioveCisloKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerioveCisloKomise)
            Me.columnStavKomise = New Global.System.Data.DataColumn("StavKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavKomise)
            Me.columnNakupKomise = New Global.System.Data.DataColumn("NakupKomise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupKomise)
            Me.columnRabatKomise = New Global.System.Data.DataColumn("RabatKomise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRabatKomise)
            Me.columnProdejKomise = New Global.System.Data.DataColumn("ProdejKomise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejKomise)
            Me.columnDoporucenyKomise = New Global.System.Data.DataColumn("DoporucenyKomise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoporucenyKomise)
            Me.columnGramuKomise = New Global.System.Data.DataColumn("GramuKomise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGramuKomise)
            Me.columnKcZaGramKomise = New Global.System.Data.DataColumn("KcZaGramKomise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcZaGramKomise)
            Me.columnRyzostKomise = New Global.System.Data.DataColumn("RyzostKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRyzostKomise)
            Me.columnOstatniKomise = New Global.System.Data.DataColumn("OstatniKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOstatniKomise)
            Me.columnPocetKovuKomise = New Global.System.Data.DataColumn("PocetKovuKomise", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetKovuKomise)
            Me.columnUctovalKomise = New Global.System.Data.DataColumn("UctovalKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUctovalKomise)
            Me.columnDnuKomise = New Global.System.Data.DataColumn("DnuKomise", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDnuKomise)
            Me.columnVIPKomise = New Global.System.Data.DataColumn("VIPKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIPKomise)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_Komise}, True))
            Me._columnID_Komise.AllowDBNull = False
            Me._columnID_Komise.Unique = True
            Me.columnSmlouvaKomise.MaxLength = 100
            Me.columnDokladKomise.MaxLength = 100
            Me.columnPredmetKomise.MaxLength = 100
            Me.columnPoznamkaKomise.MaxLength = 500
            Me.columnPoznamka2Komise.MaxLength = 500
            Me.columnPrislusenstviKomise.MaxLength = 500
            Me.columnSerioveCisloKomise.MaxLength = 100
            Me.columnStavKomise.MaxLength = 100
            Me.columnRyzostKomise.MaxLength = 100
            Me.columnOstatniKomise.MaxLength = 100
            Me.columnUctovalKomise.MaxLength = 100
            Me.columnVIPKomise.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewKomise2Row() As Komise2Row
            Return CType(Me.NewRow,Komise2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Komise2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Komise2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Komise2RowChanged(Me, New Komise2RowChangeEvent(CType(e.Row,Komise2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Komise2RowChanging(Me, New Komise2RowChangeEvent(CType(e.Row,Komise2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Komise2RowDeleted(Me, New Komise2RowChangeEvent(CType(e.Row,Komise2Row), e.Action))
        End Sub
        
    End Class
    
End Class
