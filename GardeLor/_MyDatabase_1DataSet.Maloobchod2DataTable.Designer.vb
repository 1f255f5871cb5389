Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Maloobchod2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Maloobchod2Row)
        
        Private _columnID_Mal As Global.System.Data.DataColumn
        
        Private columnDatumNakupuMal As Global.System.Data.DataColumn
        
        Private columnDatumProdejeMal As Global.System.Data.DataColumn
        
        Private columnDatumZruseniMal As Global.System.Data.DataColumn
        
        Private columnPredmetMal As Global.System.Data.DataColumn
        
        Private columnPoznamkaMal As Global.System.Data.DataColumn
        
        Private columnPoznamka2Mal As Global.System.Data.DataColumn
        
        Private columnStavMal As Global.System.Data.DataColumn
        
        Private columnKodSkupinyMal As Global.System.Data.DataColumn
        
        Private columnKodDodavateleMal As Global.System.Data.DataColumn
        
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
        
        Private columnDokladMalNakup As Global.System.Data.DataColumn
        
        Private columnEanMal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Maloobchod2"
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
        Public ReadOnly Property KodSkupinyMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodSkupinyMal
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
        Public ReadOnly Property DokladMalNakupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDokladMalNakup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EanMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEanMal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Maloobchod2Row
            Get
                Return CType(Me.Rows(index),Maloobchod2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Maloobchod2RowChanging As Maloobchod2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Maloobchod2RowChanged As Maloobchod2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Maloobchod2RowDeleting As Maloobchod2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Maloobchod2RowDeleted As Maloobchod2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMaloobchod2Row(ByVal row As Maloobchod2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMaloobchod2Row(ByVal _ID_Mal As Integer, ByVal DatumNakupuMal As Date, ByVal DatumProdejeMal As Date, ByVal DatumZruseniMal As Date, ByVal PredmetMal As String, ByVal PoznamkaMal As String, ByVal Poznamka2Mal As String, ByVal StavMal As String, ByVal KodSkupinyMal As Integer, ByVal KodDodavateleMal As Integer, ByVal FaCisloMal As String, ByVal UctovalMal As String, ByVal DokladMal As String, ByVal NakupMalBezDPH As Decimal, ByVal NakupMalDPH As Decimal, ByVal NakupMalSDPH As Decimal, ByVal NakupMalBezDPHc As Decimal, ByVal NakupMalDPHc As Decimal, ByVal NakupMalSDPHc As Decimal, ByVal KusuMal As Decimal, ByVal ProdejMalBezDPH As Decimal, ByVal ProdejMalDPH As Decimal, ByVal ProdejMalSPDH As Decimal, ByVal ProdejMalBezDPHc As Decimal, ByVal ProdejMalDPHc As Decimal, ByVal ProdejMalSDPHc As Decimal, ByVal DokladMalNakup As String, ByVal EanMal As String) As Maloobchod2Row
            Dim rowMaloobchod2Row As Maloobchod2Row = CType(Me.NewRow,Maloobchod2Row)
            Dim columnValuesArray() As Object = New Object() {_ID_Mal, DatumNakupuMal, DatumProdejeMal, DatumZruseniMal, PredmetMal, PoznamkaMal, Poznamka2Mal, StavMal, KodSkupinyMal, KodDodavateleMal, FaCisloMal, UctovalMal, DokladMal, NakupMalBezDPH, NakupMalDPH, NakupMalSDPH, NakupMalBezDPHc, NakupMalDPHc, NakupMalSDPHc, KusuMal, ProdejMalBezDPH, ProdejMalDPH, ProdejMalSPDH, ProdejMalBezDPHc, ProdejMalDPHc, ProdejMalSDPHc, DokladMalNakup, EanMal}
            rowMaloobchod2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowMaloobchod2Row)
            Return rowMaloobchod2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_ID_Mal(ByVal _ID_Mal As Integer) As Maloobchod2Row
            Return CType(Me.Rows.Find(New Object() {_ID_Mal}),Maloobchod2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Maloobchod2DataTable = CType(MyBase.Clone,Maloobchod2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Maloobchod2DataTable()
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
            Me.columnKodSkupinyMal = MyBase.Columns("KodSkupinyMal")
            Me.columnKodDodavateleMal = MyBase.Columns("KodDodavateleMal")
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
            Me.columnDokladMalNakup = MyBase.Columns("DokladMalNakup")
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
            Me.columnKodSkupinyMal = New Global.System.Data.DataColumn("KodSkupinyMal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodSkupinyMal)
            Me.columnKodDodavateleMal = New Global.System.Data.DataColumn("KodDodavateleMal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodDodavateleMal)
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
            Me.columnDokladMalNakup = New Global.System.Data.DataColumn("DokladMalNakup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDokladMalNakup)
            Me.columnEanMal = New Global.System.Data.DataColumn("EanMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEanMal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_Mal}, true))
            Me._columnID_Mal.AllowDBNull = false
            Me._columnID_Mal.Unique = true
            Me.columnPredmetMal.MaxLength = 100
            Me.columnPoznamkaMal.MaxLength = 500
            Me.columnPoznamka2Mal.MaxLength = 500
            Me.columnStavMal.MaxLength = 100
            Me.columnFaCisloMal.MaxLength = 100
            Me.columnUctovalMal.MaxLength = 100
            Me.columnDokladMal.MaxLength = 100
            Me.columnDokladMalNakup.MaxLength = 100
            Me.columnEanMal.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMaloobchod2Row() As Maloobchod2Row
            Return CType(Me.NewRow,Maloobchod2Row)
        End Function
        
    End Class
    
End Class
