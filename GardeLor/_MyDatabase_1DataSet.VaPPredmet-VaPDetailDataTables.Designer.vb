Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VaPPredmetDataTable
        Inherits Global.System.Data.TypedTableBase(Of VaPPredmetRow)
        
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
            attribute2.FixedValue = "VaPPredmetDataTable"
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
    Partial Public Class VaPDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of VaPDetailRow)
        
        Private columnPredmetVaP As Global.System.Data.DataColumn
        
        Private columnPoznamkaVaP As Global.System.Data.DataColumn
        
        Private columnPoznamka2VaP As Global.System.Data.DataColumn
        
        Private columnPrislusenstviVaP As Global.System.Data.DataColumn
        
        Private columnSerioveCisloVaP As Global.System.Data.DataColumn
        
        Private columnNakupVaP As Global.System.Data.DataColumn
        
        Private columnRabatVaP As Global.System.Data.DataColumn
        
        Private columnProdejVaP As Global.System.Data.DataColumn
        
        Private columnDoporucenyVaP As Global.System.Data.DataColumn
        
        Private columnGramuVaP As Global.System.Data.DataColumn
        
        Private columnKcZaGramVaP As Global.System.Data.DataColumn
        
        Private columnRyzostVaP As Global.System.Data.DataColumn
        
        Private columnPocetKovuVaP As Global.System.Data.DataColumn
        
        Private columnKodAdresareVaP As Global.System.Data.DataColumn
        
        Private columnKodSkupinyVaP As Global.System.Data.DataColumn
        
        Private columnSkupiny As Global.System.Data.DataColumn
        
        Private columnRCAdresar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VaPDetail"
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
        Public ReadOnly Property PocetKovuVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetKovuVaP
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
        Public ReadOnly Property KodSkupinyVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodSkupinyVaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkupinyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkupiny
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCAdresar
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VaPDetailRow
            Get
                Return CType(Me.Rows(index),VaPDetailRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaPDetailRowChanging As VaPDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaPDetailRowChanged As VaPDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaPDetailRowDeleting As VaPDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaPDetailRowDeleted As VaPDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVaPDetailRow(ByVal row As VaPDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVaPDetailRow(ByVal PredmetVaP As String, ByVal PoznamkaVaP As String, ByVal Poznamka2VaP As String, ByVal PrislusenstviVaP As String, ByVal SerioveCisloVaP As String, ByVal NakupVaP As Decimal, ByVal RabatVaP As Decimal, ByVal ProdejVaP As Decimal, ByVal DoporucenyVaP As Decimal, ByVal GramuVaP As Decimal, ByVal KcZaGramVaP As Decimal, ByVal RyzostVaP As String, ByVal PocetKovuVaP As Integer, ByVal KodAdresareVaP As Integer, ByVal KodSkupinyVaP As Integer, ByVal Skupiny As String, ByVal RCAdresar As String) As VaPDetailRow
            Dim rowVaPDetailRow As VaPDetailRow = CType(Me.NewRow,VaPDetailRow)
            Dim columnValuesArray() As Object = New Object() {PredmetVaP, PoznamkaVaP, Poznamka2VaP, PrislusenstviVaP, SerioveCisloVaP, NakupVaP, RabatVaP, ProdejVaP, DoporucenyVaP, GramuVaP, KcZaGramVaP, RyzostVaP, PocetKovuVaP, KodAdresareVaP, KodSkupinyVaP, Skupiny, RCAdresar}
            rowVaPDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVaPDetailRow)
            Return rowVaPDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VaPDetailDataTable = CType(MyBase.Clone,VaPDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VaPDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPredmetVaP = MyBase.Columns("PredmetVaP")
            Me.columnPoznamkaVaP = MyBase.Columns("PoznamkaVaP")
            Me.columnPoznamka2VaP = MyBase.Columns("Poznamka2VaP")
            Me.columnPrislusenstviVaP = MyBase.Columns("PrislusenstviVaP")
            Me.columnSerioveCisloVaP = MyBase.Columns("SerioveCisloVaP")
            Me.columnNakupVaP = MyBase.Columns("NakupVaP")
            Me.columnRabatVaP = MyBase.Columns("RabatVaP")
            Me.columnProdejVaP = MyBase.Columns("ProdejVaP")
            Me.columnDoporucenyVaP = MyBase.Columns("DoporucenyVaP")
            Me.columnGramuVaP = MyBase.Columns("GramuVaP")
            Me.columnKcZaGramVaP = MyBase.Columns("KcZaGramVaP")
            Me.columnRyzostVaP = MyBase.Columns("RyzostVaP")
            Me.columnPocetKovuVaP = MyBase.Columns("PocetKovuVaP")
            Me.columnKodAdresareVaP = MyBase.Columns("KodAdresareVaP")
            Me.columnKodSkupinyVaP = MyBase.Columns("KodSkupinyVaP")
            Me.columnSkupiny = MyBase.Columns("Skupiny")
            Me.columnRCAdresar = MyBase.Columns("RCAdresar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnPocetKovuVaP = New Global.System.Data.DataColumn("PocetKovuVaP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetKovuVaP)
            Me.columnKodAdresareVaP = New Global.System.Data.DataColumn("KodAdresareVaP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodAdresareVaP)
            Me.columnKodSkupinyVaP = New Global.System.Data.DataColumn("KodSkupinyVaP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodSkupinyVaP)
            Me.columnSkupiny = New Global.System.Data.DataColumn("Skupiny", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkupiny)
            Me.columnRCAdresar = New Global.System.Data.DataColumn("RCAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCAdresar)
            Me.columnPredmetVaP.ReadOnly = true
            Me.columnPredmetVaP.MaxLength = 100
            Me.columnPoznamkaVaP.ReadOnly = true
            Me.columnPoznamkaVaP.MaxLength = 500
            Me.columnPoznamka2VaP.ReadOnly = true
            Me.columnPoznamka2VaP.MaxLength = 500
            Me.columnPrislusenstviVaP.ReadOnly = true
            Me.columnPrislusenstviVaP.MaxLength = 500
            Me.columnSerioveCisloVaP.ReadOnly = true
            Me.columnSerioveCisloVaP.MaxLength = 100
            Me.columnNakupVaP.ReadOnly = true
            Me.columnRabatVaP.ReadOnly = true
            Me.columnProdejVaP.ReadOnly = true
            Me.columnDoporucenyVaP.ReadOnly = true
            Me.columnGramuVaP.ReadOnly = true
            Me.columnKcZaGramVaP.ReadOnly = true
            Me.columnRyzostVaP.ReadOnly = true
            Me.columnRyzostVaP.MaxLength = 100
            Me.columnPocetKovuVaP.ReadOnly = true
            Me.columnKodAdresareVaP.ReadOnly = true
            Me.columnKodSkupinyVaP.ReadOnly = true
            Me.columnSkupiny.ReadOnly = true
            Me.columnSkupiny.MaxLength = 100
            Me.columnRCAdresar.ReadOnly = true
            Me.columnRCAdresar.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVaPDetailRow() As VaPDetailRow
            Return CType(Me.NewRow,VaPDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VaPDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VaPDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VaPDetailRowChanged(Me, New VaPDetailRowChangeEvent(CType(e.Row,VaPDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VaPDetailRowChanging(Me, New VaPDetailRowChangeEvent(CType(e.Row,VaPDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VaPDetailRowDeleted(Me, New VaPDetailRowChangeEvent(CType(e.Row,VaPDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VaPDetailRowDeleting(Me, New VaPDetailRowChangeEvent(CType(e.Row,VaPDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVaPDetailRow(ByVal row As VaPDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
