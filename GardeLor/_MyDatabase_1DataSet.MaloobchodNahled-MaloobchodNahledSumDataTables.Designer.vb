Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaloobchodNahledDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaloobchodNahledRow)
        
        Private _columnID_Mal As Global.System.Data.DataColumn
        
        Private columnDatumNakupuMal As Global.System.Data.DataColumn
        
        Private columnDatumProdejeMal As Global.System.Data.DataColumn
        
        Private columnDatumZruseniMal As Global.System.Data.DataColumn
        
        Private columnPredmetMal As Global.System.Data.DataColumn
        
        Private columnPoznamkaMal As Global.System.Data.DataColumn
        
        Private columnPoznamka2Mal As Global.System.Data.DataColumn
        
        Private columnStavMal As Global.System.Data.DataColumn
        
        Private columnFaCisloMal As Global.System.Data.DataColumn
        
        Private columnUctovalMal As Global.System.Data.DataColumn
        
        Private columnDokladMal As Global.System.Data.DataColumn
        
        Private columnNakupMalBezDPH As Global.System.Data.DataColumn
        
        Private columnNakupMalDPH As Global.System.Data.DataColumn
        
        Private columnNakupMalSDPH As Global.System.Data.DataColumn
        
        Private columnNakupMalBezDPHc As Global.System.Data.DataColumn
        
        Private columnNakupMalDPHc As Global.System.Data.DataColumn
        
        Private columnNakupMalSDPHc As Global.System.Data.DataColumn
        
        Private columnKusuMal As Global.System.Data.DataColumn
        
        Private columnProdejMalBezDPH As Global.System.Data.DataColumn
        
        Private columnProdejMalDPH As Global.System.Data.DataColumn
        
        Private columnProdejMalSPDH As Global.System.Data.DataColumn
        
        Private columnProdejMalBezDPHc As Global.System.Data.DataColumn
        
        Private columnProdejMalDPHc As Global.System.Data.DataColumn
        
        Private columnProdejMalSDPHc As Global.System.Data.DataColumn
        
        Private columnNazev As Global.System.Data.DataColumn
        
        Private columnNazevDod As Global.System.Data.DataColumn
        
        Private columnKodDodavateleMal As Global.System.Data.DataColumn
        
        Private columnEanMal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MaloobchodNahled"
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
        Public ReadOnly Property _ID_MalColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_Mal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumNakupuMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumNakupuMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumProdejeMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumProdejeMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumZruseniMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumZruseniMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PredmetMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPredmetMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PoznamkaMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamkaMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Poznamka2MalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamka2Mal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StavMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStavMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaCisloMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaCisloMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UctovalMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUctovalMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DokladMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDokladMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalBezDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalBezDPH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalDPH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalSDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalSDPH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalBezDPHcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalBezDPHc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalDPHcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalDPHc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalSDPHcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalSDPHc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KusuMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKusuMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalBezDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalBezDPH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalDPH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalSPDHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalSPDH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalBezDPHcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalBezDPHc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalDPHcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalDPHc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalSDPHcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalSDPHc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NazevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NazevDodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazevDod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodDodavateleMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodDodavateleMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EanMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEanMal
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodNahledRowChanging As MaloobchodNahledRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodNahledRowChanged As MaloobchodNahledRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodNahledRowDeleting As MaloobchodNahledRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodNahledRowDeleted As MaloobchodNahledRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMaloobchodNahledRow(ByVal row As MaloobchodNahledRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMaloobchodNahledRow( _
                    ByVal _ID_Mal As Integer,  _
                    ByVal DatumNakupuMal As Date,  _
                    ByVal DatumProdejeMal As Date,  _
                    ByVal DatumZruseniMal As Date,  _
                    ByVal PredmetMal As String,  _
                    ByVal PoznamkaMal As String,  _
                    ByVal Poznamka2Mal As String,  _
                    ByVal StavMal As String,  _
                    ByVal FaCisloMal As String,  _
                    ByVal UctovalMal As String,  _
                    ByVal DokladMal As String,  _
                    ByVal NakupMalBezDPH As Decimal,  _
                    ByVal NakupMalDPH As Decimal,  _
                    ByVal NakupMalSDPH As Decimal,  _
                    ByVal NakupMalBezDPHc As Decimal,  _
                    ByVal NakupMalDPHc As Decimal,  _
                    ByVal NakupMalSDPHc As Decimal,  _
                    ByVal KusuMal As Decimal,  _
                    ByVal ProdejMalBezDPH As Decimal,  _
                    ByVal ProdejMalDPH As Decimal,  _
                    ByVal ProdejMalSPDH As Decimal,  _
                    ByVal ProdejMalBezDPHc As Decimal,  _
                    ByVal ProdejMalDPHc As Decimal,  _
                    ByVal ProdejMalSDPHc As Decimal,  _
                    ByVal Nazev As String,  _
                    ByVal NazevDod As String,  _
                    ByVal KodDodavateleMal As Integer,  _
                    ByVal EanMal As String) As MaloobchodNahledRow
            Dim rowMaloobchodNahledRow As MaloobchodNahledRow = CType(Me.NewRow,MaloobchodNahledRow)
            Dim columnValuesArray() As Object = New Object() {_ID_Mal, DatumNakupuMal, DatumProdejeMal, DatumZruseniMal, PredmetMal, PoznamkaMal, Poznamka2Mal, StavMal, FaCisloMal, UctovalMal, DokladMal, NakupMalBezDPH, NakupMalDPH, NakupMalSDPH, NakupMalBezDPHc, NakupMalDPHc, NakupMalSDPHc, KusuMal, ProdejMalBezDPH, ProdejMalDPH, ProdejMalSPDH, ProdejMalBezDPHc, ProdejMalDPHc, ProdejMalSDPHc, Nazev, NazevDod, KodDodavateleMal, EanMal}
            rowMaloobchodNahledRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMaloobchodNahledRow)
            Return rowMaloobchodNahledRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MaloobchodNahledDataTable = CType(MyBase.Clone,MaloobchodNahledDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MaloobchodNahledDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnID_Mal = MyBase.Columns("ID-Mal")
            Me.columnDatumNakupuMal = MyBase.Columns("DatumNakupuMal")
            Me.columnDatumProdejeMal = MyBase.Columns("DatumProdejeMal")
            Me.columnDatumZruseniMal = MyBase.Columns("DatumZruseniMal")
            Me.columnPredmetMal = MyBase.Columns("PredmetMal")
            Me.columnPoznamkaMal = MyBase.Columns("PoznamkaMal")
            Me.columnPoznamka2Mal = MyBase.Columns("Poznamka2Mal")
            Me.columnStavMal = MyBase.Columns("StavMal")
            Me.columnFaCisloMal = MyBase.Columns("FaCisloMal")
            Me.columnUctovalMal = MyBase.Columns("UctovalMal")
            Me.columnDokladMal = MyBase.Columns("DokladMal")
            Me.columnNakupMalBezDPH = MyBase.Columns("NakupMalBezDPH")
            Me.columnNakupMalDPH = MyBase.Columns("NakupMalDPH")
            Me.columnNakupMalSDPH = MyBase.Columns("NakupMalSDPH")
            Me.columnNakupMalBezDPHc = MyBase.Columns("NakupMalBezDPHc")
            Me.columnNakupMalDPHc = MyBase.Columns("NakupMalDPHc")
            Me.columnNakupMalSDPHc = MyBase.Columns("NakupMalSDPHc")
            Me.columnKusuMal = MyBase.Columns("KusuMal")
            Me.columnProdejMalBezDPH = MyBase.Columns("ProdejMalBezDPH")
            Me.columnProdejMalDPH = MyBase.Columns("ProdejMalDPH")
            Me.columnProdejMalSPDH = MyBase.Columns("ProdejMalSPDH")
            Me.columnProdejMalBezDPHc = MyBase.Columns("ProdejMalBezDPHc")
            Me.columnProdejMalDPHc = MyBase.Columns("ProdejMalDPHc")
            Me.columnProdejMalSDPHc = MyBase.Columns("ProdejMalSDPHc")
            Me.columnNazev = MyBase.Columns("Nazev")
            Me.columnNazevDod = MyBase.Columns("NazevDod")
            Me.columnKodDodavateleMal = MyBase.Columns("KodDodavateleMal")
            Me.columnEanMal = MyBase.Columns("EanMal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnID_Mal = New Global.System.Data.DataColumn("ID-Mal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Mal.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Mal")
            Me._columnID_Mal.ExtendedProperties.Add("Generator_UserColumnName", "ID-Mal")
            MyBase.Columns.Add(Me._columnID_Mal)
            Me.columnDatumNakupuMal = New Global.System.Data.DataColumn("DatumNakupuMal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumNakupuMal)
            Me.columnDatumProdejeMal = New Global.System.Data.DataColumn("DatumProdejeMal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumProdejeMal)
            Me.columnDatumZruseniMal = New Global.System.Data.DataColumn("DatumZruseniMal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumZruseniMal)
            Me.columnPredmetMal = New Global.System.Data.DataColumn("PredmetMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredmetMal)
            Me.columnPoznamkaMal = New Global.System.Data.DataColumn("PoznamkaMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamkaMal)
            Me.columnPoznamka2Mal = New Global.System.Data.DataColumn("Poznamka2Mal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamka2Mal)
            Me.columnStavMal = New Global.System.Data.DataColumn("StavMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavMal)
            Me.columnFaCisloMal = New Global.System.Data.DataColumn("FaCisloMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaCisloMal)
            Me.columnUctovalMal = New Global.System.Data.DataColumn("UctovalMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUctovalMal)
            Me.columnDokladMal = New Global.System.Data.DataColumn("DokladMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDokladMal)
            Me.columnNakupMalBezDPH = New Global.System.Data.DataColumn("NakupMalBezDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalBezDPH)
            Me.columnNakupMalDPH = New Global.System.Data.DataColumn("NakupMalDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalDPH)
            Me.columnNakupMalSDPH = New Global.System.Data.DataColumn("NakupMalSDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalSDPH)
            Me.columnNakupMalBezDPHc = New Global.System.Data.DataColumn("NakupMalBezDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalBezDPHc)
            Me.columnNakupMalDPHc = New Global.System.Data.DataColumn("NakupMalDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalDPHc)
            Me.columnNakupMalSDPHc = New Global.System.Data.DataColumn("NakupMalSDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalSDPHc)
            Me.columnKusuMal = New Global.System.Data.DataColumn("KusuMal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKusuMal)
            Me.columnProdejMalBezDPH = New Global.System.Data.DataColumn("ProdejMalBezDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalBezDPH)
            Me.columnProdejMalDPH = New Global.System.Data.DataColumn("ProdejMalDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalDPH)
            Me.columnProdejMalSPDH = New Global.System.Data.DataColumn("ProdejMalSPDH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalSPDH)
            Me.columnProdejMalBezDPHc = New Global.System.Data.DataColumn("ProdejMalBezDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalBezDPHc)
            Me.columnProdejMalDPHc = New Global.System.Data.DataColumn("ProdejMalDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalDPHc)
            Me.columnProdejMalSDPHc = New Global.System.Data.DataColumn("ProdejMalSDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalSDPHc)
            Me.columnNazev = New Global.System.Data.DataColumn("Nazev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazev)
            Me.columnNazevDod = New Global.System.Data.DataColumn("NazevDod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazevDod)
            Me.columnKodDodavateleMal = New Global.System.Data.DataColumn("KodDodavateleMal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodDodavateleMal)
            Me.columnEanMal = New Global.System.Data.DataColumn("EanMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEanMal)
            Me._columnID_Mal.ReadOnly = true
            Me.columnDatumNakupuMal.ReadOnly = true
            Me.columnDatumProdejeMal.ReadOnly = true
            Me.columnDatumZruseniMal.ReadOnly = true
            Me.columnPredmetMal.ReadOnly = true
            Me.columnPredmetMal.MaxLength = 100
            Me.columnPoznamkaMal.ReadOnly = true
            Me.columnPoznamkaMal.MaxLength = 500
            Me.columnPoznamka2Mal.ReadOnly = true
            Me.columnPoznamka2Mal.MaxLength = 500
            Me.columnStavMal.ReadOnly = true
            Me.columnStavMal.MaxLength = 100
            Me.columnFaCisloMal.ReadOnly = true
            Me.columnFaCisloMal.MaxLength = 100
            Me.columnUctovalMal.ReadOnly = true
            Me.columnUctovalMal.MaxLength = 100
            Me.columnDokladMal.ReadOnly = true
            Me.columnDokladMal.MaxLength = 100
            Me.columnNakupMalBezDPH.ReadOnly = true
            Me.columnNakupMalDPH.ReadOnly = true
            Me.columnNakupMalSDPH.ReadOnly = true
            Me.columnNakupMalBezDPHc.ReadOnly = true
            Me.columnNakupMalDPHc.ReadOnly = true
            Me.columnNakupMalSDPHc.ReadOnly = true
            Me.columnKusuMal.ReadOnly = true
            Me.columnProdejMalBezDPH.ReadOnly = true
            Me.columnProdejMalDPH.ReadOnly = true
            Me.columnProdejMalSPDH.ReadOnly = true
            Me.columnProdejMalBezDPHc.ReadOnly = true
            Me.columnProdejMalDPHc.ReadOnly = true
            Me.columnProdejMalSDPHc.ReadOnly = true
            Me.columnNazev.ReadOnly = true
            Me.columnNazev.MaxLength = 100
            Me.columnNazevDod.ReadOnly = true
            Me.columnNazevDod.MaxLength = 100
            Me.columnKodDodavateleMal.ReadOnly = true
            Me.columnEanMal.ReadOnly = true
            Me.columnEanMal.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMaloobchodNahledRow() As MaloobchodNahledRow
            Return CType(Me.NewRow,MaloobchodNahledRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MaloobchodNahledRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MaloobchodNahledRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MaloobchodNahledRowChanged(Me, New MaloobchodNahledRowChangeEvent(CType(e.Row,MaloobchodNahledRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MaloobchodNahledRowChanging(Me, New MaloobchodNahledRowChangeEvent(CType(e.Row,MaloobchodNahledRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MaloobchodNahledRowDeleted(Me, New MaloobchodNahledRowChangeEvent(CType(e.Row,MaloobchodNahledRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MaloobchodNahledRowDeleting(Me, New MaloobchodNahledRowChangeEvent(CType(e.Row,MaloobchodNahledRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMaloobchodNahledRow(ByVal row As MaloobchodNahledRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _MyDatabase_1DataSet = New _MyDatabase_1DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MaloobchodNahledDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MaloobchodNahledSumDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaloobchodNahledSumRow)
        
        Private columnNakupMalBezDPHc1 As Global.System.Data.DataColumn
        
        Private columnNakupMalDPHc2 As Global.System.Data.DataColumn
        
        Private columnNakupMalSDPHc3 As Global.System.Data.DataColumn
        
        Private columnKusuMal4 As Global.System.Data.DataColumn
        
        Private columnProdejMalBezDPHc5 As Global.System.Data.DataColumn
        
        Private columnProdejMalDPHc6 As Global.System.Data.DataColumn
        
        Private columnProdejMalSDPHc7 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MaloobchodNahledSum"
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
        Public ReadOnly Property NakupMalBezDPHc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalBezDPHc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalDPHc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalDPHc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalSDPHc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalSDPHc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KusuMal4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKusuMal4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalBezDPHc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalBezDPHc5
            End Get
        End Property
        
    End Class
    
End Class
