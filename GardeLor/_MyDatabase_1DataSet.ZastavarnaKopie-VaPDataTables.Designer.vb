Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ZastavarnaKopieDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZastavarnaKopieRow)
        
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
            attribute2.FixedValue = "ZastavarnaKopieDataTable"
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
    Partial Public Class VaPDataTable
        Inherits Global.System.Data.TypedTableBase(Of VaPRow)
        
        Private columnSmlouvaVaP As Global.System.Data.DataColumn
        
        Private columnDokladVaP As Global.System.Data.DataColumn
        
        Private columnDatumVykupuVaP As Global.System.Data.DataColumn
        
        Private columnDatumProdejeVaP As Global.System.Data.DataColumn
        
        Private columnSmlouvaPrevodVaP As Global.System.Data.DataColumn
        
        Private columnDatumZruseniVaP As Global.System.Data.DataColumn
        
        Private columnKodSkupinyVaP As Global.System.Data.DataColumn
        
        Private columnKodAdresareVaP As Global.System.Data.DataColumn
        
        Private columnPredmetVaP As Global.System.Data.DataColumn
        
        Private columnPoznamkaVaP As Global.System.Data.DataColumn
        
        Private columnPoznamka2VaP As Global.System.Data.DataColumn
        
        Private columnPrislusenstviVaP As Global.System.Data.DataColumn
        
        Private columnSerioveCisloVaP As Global.System.Data.DataColumn
        
        Private columnStavVaP As Global.System.Data.DataColumn
        
        Private columnNakupVaP As Global.System.Data.DataColumn
        
        Private columnRabatVaP As Global.System.Data.DataColumn
        
        Private columnProdejVaP As Global.System.Data.DataColumn
        
        Private columnDoporucenyVaP As Global.System.Data.DataColumn
        
        Private columnGramuVaP As Global.System.Data.DataColumn
        
        Private columnKcZaGramVaP As Global.System.Data.DataColumn
        
        Private columnRyzostVaP As Global.System.Data.DataColumn
        
        Private columnOstatniVaP As Global.System.Data.DataColumn
        
        Private columnVIPVaP As Global.System.Data.DataColumn
        
        Private columnUctovalVaP As Global.System.Data.DataColumn
        
        Private columnPocetKovuVaP As Global.System.Data.DataColumn
        
        Private _columnID_VaP As Global.System.Data.DataColumn
        
        Private columnDatumPrevoduVaP As Global.System.Data.DataColumn
        
        Private columnSkupiny As Global.System.Data.DataColumn
        
        Private columnPrijmeniAdresar As Global.System.Data.DataColumn
        
        Private columnJmenoAdresar As Global.System.Data.DataColumn
        
        Private columnRCAdresar As Global.System.Data.DataColumn
        
        Private columnDatumReklamaceVaP As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VaP"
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
        Public ReadOnly Property _ID_VaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_VaP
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
        Public ReadOnly Property SkupinyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkupiny
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrijmeniAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrijmeniAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JmenoAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJmenoAdresar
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VaPRow
            Get
                Return CType(Me.Rows(index),VaPRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaPRowChanging As VaPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaPRowChanged As VaPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaPRowDeleting As VaPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaPRowDeleted As VaPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVaPRow(ByVal row As VaPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVaPRow( _
                    ByVal SmlouvaVaP As String,  _
                    ByVal DokladVaP As String,  _
                    ByVal DatumVykupuVaP As Date,  _
                    ByVal DatumProdejeVaP As Date,  _
                    ByVal SmlouvaPrevodVaP As String,  _
                    ByVal DatumZruseniVaP As Date,  _
                    ByVal KodSkupinyVaP As Integer,  _
                    ByVal KodAdresareVaP As Integer,  _
                    ByVal PredmetVaP As String,  _
                    ByVal PoznamkaVaP As String,  _
                    ByVal Poznamka2VaP As String,  _
                    ByVal PrislusenstviVaP As String,  _
                    ByVal SerioveCisloVaP As String,  _
                    ByVal StavVaP As String,  _
                    ByVal NakupVaP As Decimal,  _
                    ByVal RabatVaP As Decimal,  _
                    ByVal ProdejVaP As Decimal,  _
                    ByVal DoporucenyVaP As Decimal,  _
                    ByVal GramuVaP As Decimal,  _
                    ByVal KcZaGramVaP As Decimal,  _
                    ByVal RyzostVaP As String,  _
                    ByVal OstatniVaP As String,  _
                    ByVal VIPVaP As String,  _
                    ByVal UctovalVaP As String,  _
                    ByVal PocetKovuVaP As Integer,  _
                    ByVal _ID_VaP As Integer,  _
                    ByVal DatumPrevoduVaP As Date,  _
                    ByVal Skupiny As String,  _
                    ByVal PrijmeniAdresar As String,  _
                    ByVal JmenoAdresar As String,  _
                    ByVal RCAdresar As String,  _
                    ByVal DatumReklamaceVaP As Date) As VaPRow
            Dim rowVaPRow As VaPRow = CType(Me.NewRow,VaPRow)
            Dim columnValuesArray() As Object = New Object() {SmlouvaVaP, DokladVaP, DatumVykupuVaP, DatumProdejeVaP, SmlouvaPrevodVaP, DatumZruseniVaP, KodSkupinyVaP, KodAdresareVaP, PredmetVaP, PoznamkaVaP, Poznamka2VaP, PrislusenstviVaP, SerioveCisloVaP, StavVaP, NakupVaP, RabatVaP, ProdejVaP, DoporucenyVaP, GramuVaP, KcZaGramVaP, RyzostVaP, OstatniVaP, VIPVaP, UctovalVaP, PocetKovuVaP, _ID_VaP, DatumPrevoduVaP, Skupiny, PrijmeniAdresar, JmenoAdresar, RCAdresar, DatumReklamaceVaP}
            rowVaPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVaPRow)
            Return rowVaPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VaPDataTable = CType(MyBase.Clone,VaPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VaPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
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
            Me._columnID_VaP = MyBase.Columns("ID-VaP")
            Me.columnDatumPrevoduVaP = MyBase.Columns("DatumPrevoduVaP")
            Me.columnSkupiny = MyBase.Columns("Skupiny")
            Me.columnPrijmeniAdresar = MyBase.Columns("PrijmeniAdresar")
            Me.columnJmenoAdresar = MyBase.Columns("JmenoAdresar")
            Me.columnRCAdresar = MyBase.Columns("RCAdresar")
            Me.columnDatumReklamaceVaP = MyBase.Columns("DatumReklamaceVaP")
        End Sub
        
    End Class
    
End Class
