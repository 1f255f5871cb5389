Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VaP3DataTable
        Inherits Global.System.Data.TypedTableBase(Of VaP3Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VaP3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        Public ReadOnly Property _ID_VaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_VaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SmlouvaVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmlouvaVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DokladVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDokladVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumVykupuVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumVykupuVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumProdejeVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumProdejeVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SmlouvaPrevodVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmlouvaPrevodVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumZruseniVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumZruseniVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodSkupinyVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodSkupinyVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodAdresareVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodAdresareVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PredmetVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPredmetVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PoznamkaVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamkaVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Poznamka2VaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamka2VaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrislusenstviVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrislusenstviVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SerioveCisloVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerioveCisloVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StavVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStavVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RabatVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRabatVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DoporucenyVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoporucenyVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GramuVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGramuVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KcZaGramVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKcZaGramVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RyzostVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRyzostVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OstatniVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOstatniVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VIPVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIPVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UctovalVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUctovalVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PocetKovuVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetKovuVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumPrevoduVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumPrevoduVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumReklamaceVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumReklamaceVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VaP3Row
            Get
                Return CType(Me.Rows(index),VaP3Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaP3RowChanging As VaP3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaP3RowChanged As VaP3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaP3RowDeleting As VaP3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaP3RowDeleted As VaP3RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVaP3Row(ByVal row As VaP3Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVaP3Row(ByVal _ID_VaP As Integer, ByVal SmlouvaVaP As String, ByVal DokladVaP As String, ByVal DatumVykupuVaP As Date, ByVal DatumProdejeVaP As Date, ByVal SmlouvaPrevodVaP As String, ByVal DatumZruseniVaP As Date, ByVal KodSkupinyVaP As Integer, ByVal KodAdresareVaP As Integer, ByVal PredmetVaP As String, ByVal PoznamkaVaP As String, ByVal Poznamka2VaP As String, ByVal PrislusenstviVaP As String, ByVal SerioveCisloVaP As String, ByVal StavVaP As String, ByVal NakupVaP As Decimal, ByVal RabatVaP As Decimal, ByVal ProdejVaP As Decimal, ByVal DoporucenyVaP As Decimal, ByVal GramuVaP As Decimal, ByVal KcZaGramVaP As Decimal, ByVal RyzostVaP As String, ByVal OstatniVaP As String, ByVal VIPVaP As String, ByVal UctovalVaP As String, ByVal PocetKovuVaP As Integer, ByVal DatumPrevoduVaP As Date, ByVal DatumReklamaceVaP As Date) As VaP3Row
            Dim rowVaP3Row As VaP3Row = CType(Me.NewRow,VaP3Row)
            Dim columnValuesArray() As Object = New Object() {_ID_VaP, SmlouvaVaP, DokladVaP, DatumVykupuVaP, DatumProdejeVaP, SmlouvaPrevodVaP, DatumZruseniVaP, KodSkupinyVaP, KodAdresareVaP, PredmetVaP, PoznamkaVaP, Poznamka2VaP, PrislusenstviVaP, SerioveCisloVaP, StavVaP, NakupVaP, RabatVaP, ProdejVaP, DoporucenyVaP, GramuVaP, KcZaGramVaP, RyzostVaP, OstatniVaP, VIPVaP, UctovalVaP, PocetKovuVaP, DatumPrevoduVaP, DatumReklamaceVaP}
            rowVaP3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowVaP3Row)
            Return rowVaP3Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_ID_VaP(ByVal _ID_VaP As Integer) As VaP3Row
            Return CType(Me.Rows.Find(New Object() {_ID_VaP}),VaP3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VaP3DataTable = CType(MyBase.Clone,VaP3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VaP3DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnID_VaP = MyBase.Columns("ID-VaP")
            Me.columnSmlouvaVaP = MyBase.Columns("SmlouvaVaP")
            Me.columnDokladVaP = MyBase.Columns("DokladVaP")
            Me.columnDatumVykupuVaP = MyBase.Columns("DatumVykupuVaP")
            Me.columnDatumProdejeVaP = MyBase.Columns("DatumProdejeVaP")
            Me.columnSmlouvaPrevodVaP = MyBase.Columns("SmlouvaPrevodVaP")
            Me.columnDatumZruseniVaP = MyBase.Columns("DatumZruseniVaP")
            Me.columnKodSkupinyVaP = MyBase.Columns("KodSkupinyVaP")
            Me.columnKodAdresareVaP = MyBase.Columns("KodAdresareVaP")
            Me.columnPredmetVaP = MyBase.Columns("PredmetVaP")
            Me.columnPoznamkaVaP = MyBase.Columns("PoznamkaVaP")
            Me.columnPoznamka2VaP = MyBase.Columns("Poznamka2VaP")
            Me.columnPrislusenstviVaP = MyBase.Columns("PrislusenstviVaP")
            Me.columnSerioveCisloVaP = MyBase.Columns("SerioveCisloVaP")
            Me.columnStavVaP = MyBase.Columns("StavVaP")
            Me.columnNakupVaP = MyBase.Columns("NakupVaP")
            Me.columnRabatVaP = MyBase.Columns("RabatVaP")
            Me.columnProdejVaP = MyBase.Columns("ProdejVaP")
            Me.columnDoporucenyVaP = MyBase.Columns("DoporucenyVaP")
            Me.columnGramuVaP = MyBase.Columns("GramuVaP")
            Me.columnKcZaGramVaP = MyBase.Columns("KcZaGramVaP")
            Me.columnRyzostVaP = MyBase.Columns("RyzostVaP")
            Me.columnOstatniVaP = MyBase.Columns("OstatniVaP")
            Me.columnVIPVaP = MyBase.Columns("VIPVaP")
            Me.columnUctovalVaP = MyBase.Columns("UctovalVaP")
            Me.columnPocetKovuVaP = MyBase.Columns("PocetKovuVaP")
            Me.columnDatumPrevoduVaP = MyBase.Columns("DatumPrevoduVaP")
            Me.columnDatumReklamaceVaP = MyBase.Columns("DatumReklamaceVaP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnID_VaP = New Global.System.Data.DataColumn("ID-VaP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_VaP.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_VaP")
            Me._columnID_VaP.ExtendedProperties.Add("Generator_UserColumnName", "ID-VaP")
            MyBase.Columns.Add(Me._columnID_VaP)
            Me.columnSmlouvaVaP = New Global.System.Data.DataColumn("SmlouvaVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmlouvaVaP)
            Me.columnDokladVaP = New Global.System.Data.DataColumn("DokladVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDokladVaP)
            Me.columnDatumVykupuVaP = New Global.System.Data.DataColumn("DatumVykupuVaP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumVykupuVaP)
            Me.columnDatumProdejeVaP = New Global.System.Data.DataColumn("DatumProdejeVaP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumProdejeVaP)
            Me.columnSmlouvaPrevodVaP = New Global.System.Data.DataColumn("SmlouvaPrevodVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmlouvaPrevodVaP)
            Me.columnDatumZruseniVaP = New Global.System.Data.DataColumn("DatumZruseniVaP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumZruseniVaP)
            Me.columnKodSkupinyVaP = New Global.System.Data.DataColumn("KodSkupinyVaP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodSkupinyVaP)
            Me.columnKodAdresareVaP = New Global.System.Data.DataColumn("KodAdresareVaP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodAdresareVaP)
            Me.columnPredmetVaP = New Global.System.Data.DataColumn("PredmetVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredmetVaP)
            Me.columnPoznamkaVaP = New Global.System.Data.DataColumn("PoznamkaVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamkaVaP)
            Me.columnPoznamka2VaP = New Global.System.Data.DataColumn("Poznamka2VaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamka2VaP)
            Me.columnPrislusenstviVaP = New Global.System.Data.DataColumn("PrislusenstviVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrislusenstviVaP)
            Me.columnSerioveCisloVaP = New Global.System.Data.DataColumn("SerioveCisloVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerioveCisloVaP)
            Me.columnStavVaP = New Global.System.Data.DataColumn("StavVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavVaP)
            Me.columnNakupVaP = New Global.System.Data.DataColumn("NakupVaP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupVaP)
            Me.columnRabatVaP = New Global.System.Data.DataColumn("RabatVaP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRabatVaP)
            Me.columnProdejVaP = New Global.System.Data.DataColumn("ProdejVaP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejVaP)
            Me.columnDoporucenyVaP = New Global.System.Data.DataColumn("DoporucenyVaP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoporucenyVaP)
            Me.columnGramuVaP = New Global.System.Data.DataColumn("GramuVaP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGramuVaP)
            Me.columnKcZaGramVaP = New Global.System.Data.DataColumn("KcZaGramVaP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcZaGramVaP)
            Me.columnRyzostVaP = New Global.System.Data.DataColumn("RyzostVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRyzostVaP)
            Me.columnOstatniVaP = New Global.System.Data.DataColumn("OstatniVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOstatniVaP)
            Me.columnVIPVaP = New Global.System.Data.DataColumn("VIPVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIPVaP)
            Me.columnUctovalVaP = New Global.System.Data.DataColumn("UctovalVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUctovalVaP)
            Me.columnPocetKovuVaP = New Global.System.Data.DataColumn("PocetKovuVaP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetKovuVaP)
            Me.columnDatumPrevoduVaP = New Global.System.Data.DataColumn("DatumPrevoduVaP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumPrevoduVaP)
            Me.columnDatumReklamaceVaP = New Global.System.Data.DataColumn("DatumReklamaceVaP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumReklamaceVaP)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_VaP}, true))
            Me._columnID_VaP.AllowDBNull = false
            Me._columnID_VaP.Unique = true
            Me.columnSmlouvaVaP.MaxLength = 100
            Me.columnDokladVaP.MaxLength = 100
            Me.columnSmlouvaPrevodVaP.MaxLength = 100
            Me.columnPredmetVaP.MaxLength = 100
            Me.columnPoznamkaVaP.MaxLength = 500
            Me.columnPoznamka2VaP.MaxLength = 500
            Me.columnPrislusenstviVaP.MaxLength = 500
            Me.columnSerioveCisloVaP.MaxLength = 100
            Me.columnStavVaP.MaxLength = 100
            Me.columnRyzostVaP.MaxLength = 100
            Me.columnOstatniVaP.MaxLength = 100
            Me.columnVIPVaP.MaxLength = 100
            Me.columnUctovalVaP.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVaP3Row() As VaP3Row
            Return CType(Me.NewRow,VaP3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VaP3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VaP3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VaP3RowChanged(Me, New VaP3RowChangeEvent(CType(e.Row,VaP3Row), e.Action))
        End Sub
        
    End Class
    
End Class
