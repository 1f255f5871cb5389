Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KomiseImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of KomiseImportRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KomiseImportRowDeletedEvent) Is Nothing) Then
                RaiseEvent KomiseImportRowDeleted(Me, New KomiseImportRowChangeEvent(CType(e.Row,KomiseImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KomiseImportRowDeletingEvent) Is Nothing) Then
                RaiseEvent KomiseImportRowDeleting(Me, New KomiseImportRowChangeEvent(CType(e.Row,KomiseImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveKomiseImportRow(ByVal row As KomiseImportRow)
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
            attribute2.FixedValue = "KomiseImportDataTable"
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
    Partial Public Class PokladnaImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of PokladnaImportRow)
        
        Private _columnID_Pokladny As Global.System.Data.DataColumn
        
        Private columnTypPlatbyPokladna As Global.System.Data.DataColumn
        
        Private columnCisloDokladuPokladna As Global.System.Data.DataColumn
        
        Private columnCisloSmluvPokladna As Global.System.Data.DataColumn
        
        Private columnDatumZaplaceniPokladna As Global.System.Data.DataColumn
        
        Private columnCastkaPokladna As Global.System.Data.DataColumn
        
        Private columnNaPokladnePokladna As Global.System.Data.DataColumn
        
        Private columnPoznamkaPokladna As Global.System.Data.DataColumn
        
        Private columnUctovalPokladna As Global.System.Data.DataColumn
        
        Private columnStavPokladna As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PokladnaImport"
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
        Public ReadOnly Property _ID_PokladnyColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_Pokladny
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypPlatbyPokladnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypPlatbyPokladna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CisloDokladuPokladnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCisloDokladuPokladna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CisloSmluvPokladnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCisloSmluvPokladna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumZaplaceniPokladnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumZaplaceniPokladna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CastkaPokladnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCastkaPokladna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaPokladnePokladnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaPokladnePokladna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PoznamkaPokladnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamkaPokladna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UctovalPokladnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUctovalPokladna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StavPokladnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStavPokladna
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PokladnaImportRow
            Get
                Return CType(Me.Rows(index),PokladnaImportRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PokladnaImportRowChanging As PokladnaImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PokladnaImportRowChanged As PokladnaImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PokladnaImportRowDeleting As PokladnaImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PokladnaImportRowDeleted As PokladnaImportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPokladnaImportRow(ByVal row As PokladnaImportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPokladnaImportRow(ByVal _ID_Pokladny As Integer, ByVal TypPlatbyPokladna As String, ByVal CisloDokladuPokladna As String, ByVal CisloSmluvPokladna As String, ByVal DatumZaplaceniPokladna As Date, ByVal CastkaPokladna As Decimal, ByVal NaPokladnePokladna As Decimal, ByVal PoznamkaPokladna As String, ByVal UctovalPokladna As String, ByVal StavPokladna As String) As PokladnaImportRow
            Dim rowPokladnaImportRow As PokladnaImportRow = CType(Me.NewRow,PokladnaImportRow)
            Dim columnValuesArray() As Object = New Object() {_ID_Pokladny, TypPlatbyPokladna, CisloDokladuPokladna, CisloSmluvPokladna, DatumZaplaceniPokladna, CastkaPokladna, NaPokladnePokladna, PoznamkaPokladna, UctovalPokladna, StavPokladna}
            rowPokladnaImportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPokladnaImportRow)
            Return rowPokladnaImportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_ID_Pokladny(ByVal _ID_Pokladny As Integer) As PokladnaImportRow
            Return CType(Me.Rows.Find(New Object() {_ID_Pokladny}),PokladnaImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PokladnaImportDataTable = CType(MyBase.Clone,PokladnaImportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PokladnaImportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnID_Pokladny = MyBase.Columns("ID-Pokladny")
            Me.columnTypPlatbyPokladna = MyBase.Columns("TypPlatbyPokladna")
            Me.columnCisloDokladuPokladna = MyBase.Columns("CisloDokladuPokladna")
            Me.columnCisloSmluvPokladna = MyBase.Columns("CisloSmluvPokladna")
            Me.columnDatumZaplaceniPokladna = MyBase.Columns("DatumZaplaceniPokladna")
            Me.columnCastkaPokladna = MyBase.Columns("CastkaPokladna")
            Me.columnNaPokladnePokladna = MyBase.Columns("NaPokladnePokladna")
            Me.columnPoznamkaPokladna = MyBase.Columns("PoznamkaPokladna")
            Me.columnUctovalPokladna = MyBase.Columns("UctovalPokladna")
            Me.columnStavPokladna = MyBase.Columns("StavPokladna")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnID_Pokladny = New Global.System.Data.DataColumn("ID-Pokladny", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Pokladny.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Pokladny")
            Me._columnID_Pokladny.ExtendedProperties.Add("Generator_UserColumnName", "ID-Pokladny")
            MyBase.Columns.Add(Me._columnID_Pokladny)
            Me.columnTypPlatbyPokladna = New Global.System.Data.DataColumn("TypPlatbyPokladna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypPlatbyPokladna)
            Me.columnCisloDokladuPokladna = New Global.System.Data.DataColumn("CisloDokladuPokladna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCisloDokladuPokladna)
            Me.columnCisloSmluvPokladna = New Global.System.Data.DataColumn("CisloSmluvPokladna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCisloSmluvPokladna)
            Me.columnDatumZaplaceniPokladna = New Global.System.Data.DataColumn("DatumZaplaceniPokladna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumZaplaceniPokladna)
            Me.columnCastkaPokladna = New Global.System.Data.DataColumn("CastkaPokladna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCastkaPokladna)
            Me.columnNaPokladnePokladna = New Global.System.Data.DataColumn("NaPokladnePokladna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaPokladnePokladna)
            Me.columnPoznamkaPokladna = New Global.System.Data.DataColumn("PoznamkaPokladna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamkaPokladna)
            Me.columnUctovalPokladna = New Global.System.Data.DataColumn("UctovalPokladna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUctovalPokladna)
            Me.columnStavPokladna = New Global.System.Data.DataColumn("StavPokladna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavPokladna)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_Pokladny}, true))
            Me._columnID_Pokladny.AllowDBNull = false
            Me._columnID_Pokladny.Unique = true
            Me.columnTypPlatbyPokladna.MaxLength = 200
            Me.columnCisloDokladuPokladna.MaxLength = 100
            Me.columnCisloSmluvPokladna.MaxLength = 100
            Me.columnPoznamkaPokladna.MaxLength = 500
            Me.columnUctovalPokladna.MaxLength = 100
            Me.columnStavPokladna.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPokladnaImportRow() As PokladnaImportRow
            Return CType(Me.NewRow,PokladnaImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PokladnaImportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PokladnaImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PokladnaImportRowChangedEvent) Is Nothing) Then
                RaiseEvent PokladnaImportRowChanged(Me, New PokladnaImportRowChangeEvent(CType(e.Row,PokladnaImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PokladnaImportRowChangingEvent) Is Nothing) Then
                RaiseEvent PokladnaImportRowChanging(Me, New PokladnaImportRowChangeEvent(CType(e.Row,PokladnaImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PokladnaImportRowDeletedEvent) Is Nothing) Then
                RaiseEvent PokladnaImportRowDeleted(Me, New PokladnaImportRowChangeEvent(CType(e.Row,PokladnaImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PokladnaImportRowDeletingEvent) Is Nothing) Then
                RaiseEvent PokladnaImportRowDeleting(Me, New PokladnaImportRowChangeEvent(CType(e.Row,PokladnaImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePokladnaImportRow(ByVal row As PokladnaImportRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
