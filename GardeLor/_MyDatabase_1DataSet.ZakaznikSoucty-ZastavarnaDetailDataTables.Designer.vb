Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ZakaznikSouctyDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZakaznikSouctyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnStavZastavarna = New Global.System.Data.DataColumn("StavZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavZastavarna)
            Me.columnRCAdresar = New Global.System.Data.DataColumn("RCAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCAdresar)
            Me.columnZastavenoZaZastavarnaSum = New Global.System.Data.DataColumn("ZastavenoZaZastavarnaSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZastavenoZaZastavarnaSum)
            Me.columnPoplatekZastavarnaSum = New Global.System.Data.DataColumn("PoplatekZastavarnaSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoplatekZastavarnaSum)
            Me.columnVracenoZastavarnaSum = New Global.System.Data.DataColumn("VracenoZastavarnaSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVracenoZastavarnaSum)
            Me.columnStavZastavarna.ReadOnly = true
            Me.columnStavZastavarna.MaxLength = 100
            Me.columnRCAdresar.ReadOnly = true
            Me.columnRCAdresar.MaxLength = 100
            Me.columnZastavenoZaZastavarnaSum.ReadOnly = true
            Me.columnPoplatekZastavarnaSum.ReadOnly = true
            Me.columnVracenoZastavarnaSum.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewZakaznikSouctyRow() As ZakaznikSouctyRow
            Return CType(Me.NewRow,ZakaznikSouctyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZakaznikSouctyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZakaznikSouctyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ZakaznikSouctyRowChangedEvent) Is Nothing) Then
                RaiseEvent ZakaznikSouctyRowChanged(Me, New ZakaznikSouctyRowChangeEvent(CType(e.Row,ZakaznikSouctyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ZakaznikSouctyRowChangingEvent) Is Nothing) Then
                RaiseEvent ZakaznikSouctyRowChanging(Me, New ZakaznikSouctyRowChangeEvent(CType(e.Row,ZakaznikSouctyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ZakaznikSouctyRowDeletedEvent) Is Nothing) Then
                RaiseEvent ZakaznikSouctyRowDeleted(Me, New ZakaznikSouctyRowChangeEvent(CType(e.Row,ZakaznikSouctyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ZakaznikSouctyRowDeletingEvent) Is Nothing) Then
                RaiseEvent ZakaznikSouctyRowDeleting(Me, New ZakaznikSouctyRowChangeEvent(CType(e.Row,ZakaznikSouctyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveZakaznikSouctyRow(ByVal row As ZakaznikSouctyRow)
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
            attribute2.FixedValue = "ZakaznikSouctyDataTable"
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
    Partial Public Class ZastavarnaDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZastavarnaDetailRow)
        
        Private columnPredmetZastavarna As Global.System.Data.DataColumn
        
        Private columnKodSkupinyZastavarna As Global.System.Data.DataColumn
        
        Private columnSerioveCisloZastavarna As Global.System.Data.DataColumn
        
        Private columnPrislusenstviZastavarna As Global.System.Data.DataColumn
        
        Private columnPoznamkaZastavarna As Global.System.Data.DataColumn
        
        Private columnPoznamka2Zastavarna As Global.System.Data.DataColumn
        
        Private columnKodAdresareZastavarna As Global.System.Data.DataColumn
        
        Private columnGramuZastavarna As Global.System.Data.DataColumn
        
        Private columnKcZaGramZastavarna As Global.System.Data.DataColumn
        
        Private columnRyzostZastavarna As Global.System.Data.DataColumn
        
        Private columnZastavenoZaZastavarna As Global.System.Data.DataColumn
        
        Private columnPoplatekZastavarna As Global.System.Data.DataColumn
        
        Private columnVracenoZastavarna As Global.System.Data.DataColumn
        
        Private columnProdejZastavarna As Global.System.Data.DataColumn
        
        Private columnPocetKovuZastavarna As Global.System.Data.DataColumn
        
        Private columnSkupiny As Global.System.Data.DataColumn
        
        Private columnRCAdresar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ZastavarnaDetail"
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
        Public ReadOnly Property PocetKovuZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetKovuZastavarna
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ZastavarnaDetailRow
            Get
                Return CType(Me.Rows(index),ZastavarnaDetailRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZastavarnaDetailRowChanging As ZastavarnaDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZastavarnaDetailRowChanged As ZastavarnaDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZastavarnaDetailRowDeleting As ZastavarnaDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZastavarnaDetailRowDeleted As ZastavarnaDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddZastavarnaDetailRow(ByVal row As ZastavarnaDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddZastavarnaDetailRow( _
                    ByVal PredmetZastavarna As String,  _
                    ByVal KodSkupinyZastavarna As Integer,  _
                    ByVal SerioveCisloZastavarna As String,  _
                    ByVal PrislusenstviZastavarna As String,  _
                    ByVal PoznamkaZastavarna As String,  _
                    ByVal Poznamka2Zastavarna As String,  _
                    ByVal KodAdresareZastavarna As Integer,  _
                    ByVal GramuZastavarna As Decimal,  _
                    ByVal KcZaGramZastavarna As Decimal,  _
                    ByVal RyzostZastavarna As String,  _
                    ByVal ZastavenoZaZastavarna As Decimal,  _
                    ByVal PoplatekZastavarna As Decimal,  _
                    ByVal VracenoZastavarna As Decimal,  _
                    ByVal ProdejZastavarna As Decimal,  _
                    ByVal PocetKovuZastavarna As Integer,  _
                    ByVal Skupiny As String,  _
                    ByVal RCAdresar As String) As ZastavarnaDetailRow
            Dim rowZastavarnaDetailRow As ZastavarnaDetailRow = CType(Me.NewRow,ZastavarnaDetailRow)
            Dim columnValuesArray() As Object = New Object() {PredmetZastavarna, KodSkupinyZastavarna, SerioveCisloZastavarna, PrislusenstviZastavarna, PoznamkaZastavarna, Poznamka2Zastavarna, KodAdresareZastavarna, GramuZastavarna, KcZaGramZastavarna, RyzostZastavarna, ZastavenoZaZastavarna, PoplatekZastavarna, VracenoZastavarna, ProdejZastavarna, PocetKovuZastavarna, Skupiny, RCAdresar}
            rowZastavarnaDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowZastavarnaDetailRow)
            Return rowZastavarnaDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZastavarnaDetailDataTable = CType(MyBase.Clone,ZastavarnaDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZastavarnaDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPredmetZastavarna = MyBase.Columns("PredmetZastavarna")
            Me.columnKodSkupinyZastavarna = MyBase.Columns("KodSkupinyZastavarna")
            Me.columnSerioveCisloZastavarna = MyBase.Columns("SerioveCisloZastavarna")
            Me.columnPrislusenstviZastavarna = MyBase.Columns("PrislusenstviZastavarna")
            Me.columnPoznamkaZastavarna = MyBase.Columns("PoznamkaZastavarna")
            Me.columnPoznamka2Zastavarna = MyBase.Columns("Poznamka2Zastavarna")
            Me.columnKodAdresareZastavarna = MyBase.Columns("KodAdresareZastavarna")
            Me.columnGramuZastavarna = MyBase.Columns("GramuZastavarna")
            Me.columnKcZaGramZastavarna = MyBase.Columns("KcZaGramZastavarna")
            Me.columnRyzostZastavarna = MyBase.Columns("RyzostZastavarna")
            Me.columnZastavenoZaZastavarna = MyBase.Columns("ZastavenoZaZastavarna")
            Me.columnPoplatekZastavarna = MyBase.Columns("PoplatekZastavarna")
            Me.columnVracenoZastavarna = MyBase.Columns("VracenoZastavarna")
            Me.columnProdejZastavarna = MyBase.Columns("ProdejZastavarna")
            Me.columnPocetKovuZastavarna = MyBase.Columns("PocetKovuZastavarna")
            Me.columnSkupiny = MyBase.Columns("Skupiny")
            Me.columnRCAdresar = MyBase.Columns("RCAdresar")
        End Sub
        
    End Class
    
End Class
