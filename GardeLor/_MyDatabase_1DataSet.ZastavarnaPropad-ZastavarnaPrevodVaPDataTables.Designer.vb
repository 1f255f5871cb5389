Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ZastavarnaPropadDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZastavarnaPropadRow)
        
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
            attribute2.FixedValue = "ZastavarnaPropadDataTable"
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
    Partial Public Class ZastavarnaPrevodVaPDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZastavarnaPrevodVaPRow)
        
        Private _columnID_Zastavarna As Global.System.Data.DataColumn
        
        Private columnDokladZastavarna As Global.System.Data.DataColumn
        
        Private columnDatumZastavyZastavarna As Global.System.Data.DataColumn
        
        Private columnDatumVyplaceniZastavarna As Global.System.Data.DataColumn
        
        Private columnDatumZruseniZastavarna As Global.System.Data.DataColumn
        
        Private columnDatumPrevedeniZastavarna As Global.System.Data.DataColumn
        
        Private columnPredmetZastavarna As Global.System.Data.DataColumn
        
        Private columnKodSkupinyZastavarna As Global.System.Data.DataColumn
        
        Private columnSerioveCisloZastavarna As Global.System.Data.DataColumn
        
        Private columnPrislusenstviZastavarna As Global.System.Data.DataColumn
        
        Private columnPoznamkaZastavarna As Global.System.Data.DataColumn
        
        Private columnPoznamka2Zastavarna As Global.System.Data.DataColumn
        
        Private columnKodAdresareZastavarna As Global.System.Data.DataColumn
        
        Private columnStavZastavarna As Global.System.Data.DataColumn
        
        Private columnProdlouzeniZastavarna As Global.System.Data.DataColumn
        
        Private columnGramuZastavarna As Global.System.Data.DataColumn
        
        Private columnKcZaGramZastavarna As Global.System.Data.DataColumn
        
        Private columnRyzostZastavarna As Global.System.Data.DataColumn
        
        Private columnZastavenoZaZastavarna As Global.System.Data.DataColumn
        
        Private columnPoplatekZastavarna As Global.System.Data.DataColumn
        
        Private columnVracenoZastavarna As Global.System.Data.DataColumn
        
        Private columnProdejZastavarna As Global.System.Data.DataColumn
        
        Private columnDnuZastavarna As Global.System.Data.DataColumn
        
        Private columnOstatniZastavarna As Global.System.Data.DataColumn
        
        Private columnVIPZastavarna As Global.System.Data.DataColumn
        
        Private columnSmlouvaZastavarna As Global.System.Data.DataColumn
        
        Private columnUctovalZastavrna As Global.System.Data.DataColumn
        
        Private columnPocetKovuZastavarna As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ZastavarnaPrevodVaP"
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
        Public ReadOnly Property _ID_ZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_Zastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DokladZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDokladZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumZastavyZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumZastavyZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumVyplaceniZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumVyplaceniZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumZruseniZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumZruseniZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumPrevedeniZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumPrevedeniZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PredmetZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPredmetZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodSkupinyZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodSkupinyZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SerioveCisloZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerioveCisloZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrislusenstviZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrislusenstviZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PoznamkaZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamkaZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Poznamka2ZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamka2Zastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodAdresareZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodAdresareZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StavZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStavZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdlouzeniZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdlouzeniZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GramuZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGramuZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KcZaGramZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKcZaGramZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RyzostZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRyzostZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZastavenoZaZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZastavenoZaZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PoplatekZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoplatekZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VracenoZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVracenoZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DnuZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDnuZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OstatniZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOstatniZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VIPZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIPZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SmlouvaZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmlouvaZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UctovalZastavrnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUctovalZastavrna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PocetKovuZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetKovuZastavarna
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ZastavarnaPrevodVaPRow
            Get
                Return CType(Me.Rows(index),ZastavarnaPrevodVaPRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZastavarnaPrevodVaPRowChanging As ZastavarnaPrevodVaPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZastavarnaPrevodVaPRowChanged As ZastavarnaPrevodVaPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZastavarnaPrevodVaPRowDeleting As ZastavarnaPrevodVaPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZastavarnaPrevodVaPRowDeleted As ZastavarnaPrevodVaPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddZastavarnaPrevodVaPRow(ByVal row As ZastavarnaPrevodVaPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddZastavarnaPrevodVaPRow(ByVal _ID_Zastavarna As Integer, ByVal DokladZastavarna As String, ByVal DatumZastavyZastavarna As Date, ByVal DatumVyplaceniZastavarna As Date, ByVal DatumZruseniZastavarna As Date, ByVal DatumPrevedeniZastavarna As Date, ByVal PredmetZastavarna As String, ByVal KodSkupinyZastavarna As Integer, ByVal SerioveCisloZastavarna As String, ByVal PrislusenstviZastavarna As String, ByVal PoznamkaZastavarna As String, ByVal Poznamka2Zastavarna As String, ByVal KodAdresareZastavarna As Integer, ByVal StavZastavarna As String, ByVal ProdlouzeniZastavarna As Integer, ByVal GramuZastavarna As Decimal, ByVal KcZaGramZastavarna As Decimal, ByVal RyzostZastavarna As String, ByVal ZastavenoZaZastavarna As Decimal, ByVal PoplatekZastavarna As Decimal, ByVal VracenoZastavarna As Decimal, ByVal ProdejZastavarna As Decimal, ByVal DnuZastavarna As Integer, ByVal OstatniZastavarna As String, ByVal VIPZastavarna As String, ByVal SmlouvaZastavarna As String, ByVal UctovalZastavrna As String, ByVal PocetKovuZastavarna As Integer) As ZastavarnaPrevodVaPRow
            Dim rowZastavarnaPrevodVaPRow As ZastavarnaPrevodVaPRow = CType(Me.NewRow,ZastavarnaPrevodVaPRow)
            Dim columnValuesArray() As Object = New Object() {_ID_Zastavarna, DokladZastavarna, DatumZastavyZastavarna, DatumVyplaceniZastavarna, DatumZruseniZastavarna, DatumPrevedeniZastavarna, PredmetZastavarna, KodSkupinyZastavarna, SerioveCisloZastavarna, PrislusenstviZastavarna, PoznamkaZastavarna, Poznamka2Zastavarna, KodAdresareZastavarna, StavZastavarna, ProdlouzeniZastavarna, GramuZastavarna, KcZaGramZastavarna, RyzostZastavarna, ZastavenoZaZastavarna, PoplatekZastavarna, VracenoZastavarna, ProdejZastavarna, DnuZastavarna, OstatniZastavarna, VIPZastavarna, SmlouvaZastavarna, UctovalZastavrna, PocetKovuZastavarna}
            rowZastavarnaPrevodVaPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowZastavarnaPrevodVaPRow)
            Return rowZastavarnaPrevodVaPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_ID_Zastavarna(ByVal _ID_Zastavarna As Integer) As ZastavarnaPrevodVaPRow
            Return CType(Me.Rows.Find(New Object() {_ID_Zastavarna}),ZastavarnaPrevodVaPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZastavarnaPrevodVaPDataTable = CType(MyBase.Clone,ZastavarnaPrevodVaPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZastavarnaPrevodVaPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnID_Zastavarna = MyBase.Columns("ID-Zastavarna")
            Me.columnDokladZastavarna = MyBase.Columns("DokladZastavarna")
            Me.columnDatumZastavyZastavarna = MyBase.Columns("DatumZastavyZastavarna")
            Me.columnDatumVyplaceniZastavarna = MyBase.Columns("DatumVyplaceniZastavarna")
            Me.columnDatumZruseniZastavarna = MyBase.Columns("DatumZruseniZastavarna")
            Me.columnDatumPrevedeniZastavarna = MyBase.Columns("DatumPrevedeniZastavarna")
            Me.columnPredmetZastavarna = MyBase.Columns("PredmetZastavarna")
            Me.columnKodSkupinyZastavarna = MyBase.Columns("KodSkupinyZastavarna")
            Me.columnSerioveCisloZastavarna = MyBase.Columns("SerioveCisloZastavarna")
            Me.columnPrislusenstviZastavarna = MyBase.Columns("PrislusenstviZastavarna")
            Me.columnPoznamkaZastavarna = MyBase.Columns("PoznamkaZastavarna")
            Me.columnPoznamka2Zastavarna = MyBase.Columns("Poznamka2Zastavarna")
            Me.columnKodAdresareZastavarna = MyBase.Columns("KodAdresareZastavarna")
            Me.columnStavZastavarna = MyBase.Columns("StavZastavarna")
            Me.columnProdlouzeniZastavarna = MyBase.Columns("ProdlouzeniZastavarna")
            Me.columnGramuZastavarna = MyBase.Columns("GramuZastavarna")
            Me.columnKcZaGramZastavarna = MyBase.Columns("KcZaGramZastavarna")
            Me.columnRyzostZastavarna = MyBase.Columns("RyzostZastavarna")
            Me.columnZastavenoZaZastavarna = MyBase.Columns("ZastavenoZaZastavarna")
            Me.columnPoplatekZastavarna = MyBase.Columns("PoplatekZastavarna")
            Me.columnVracenoZastavarna = MyBase.Columns("VracenoZastavarna")
            Me.columnProdejZastavarna = MyBase.Columns("ProdejZastavarna")
            Me.columnDnuZastavarna = MyBase.Columns("DnuZastavarna")
            Me.columnOstatniZastavarna = MyBase.Columns("OstatniZastavarna")
            Me.columnVIPZastavarna = MyBase.Columns("VIPZastavarna")
            Me.columnSmlouvaZastavarna = MyBase.Columns("SmlouvaZastavarna")
            Me.columnUctovalZastavrna = MyBase.Columns("UctovalZastavrna")
            Me.columnPocetKovuZastavarna = MyBase.Columns("PocetKovuZastavarna")
        End Sub
        
    End Class
    
End Class
