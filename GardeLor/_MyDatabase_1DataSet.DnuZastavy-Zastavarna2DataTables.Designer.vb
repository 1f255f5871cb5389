Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DnuZastavyDataTable
        Inherits Global.System.Data.TypedTableBase(Of DnuZastavyRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DnuZastavyRowChanged As DnuZastavyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DnuZastavyRowDeleting As DnuZastavyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DnuZastavyRowDeleted As DnuZastavyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDnuZastavyRow(ByVal row As DnuZastavyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDnuZastavyRow(ByVal Dnu As Integer, ByVal Procent As Integer, ByVal ProcentVIP As Integer) As DnuZastavyRow
            Dim rowDnuZastavyRow As DnuZastavyRow = CType(Me.NewRow,DnuZastavyRow)
            Dim columnValuesArray() As Object = New Object() {Dnu, Nothing, Procent, ProcentVIP}
            rowDnuZastavyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDnuZastavyRow)
            Return rowDnuZastavyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_ID_Dnu(ByVal _ID_Dnu As Integer) As DnuZastavyRow
            Return CType(Me.Rows.Find(New Object() {_ID_Dnu}),DnuZastavyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DnuZastavyDataTable = CType(MyBase.Clone,DnuZastavyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DnuZastavyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDnu = MyBase.Columns("Dnu")
            Me._columnID_Dnu = MyBase.Columns("ID-Dnu")
            Me.columnProcent = MyBase.Columns("Procent")
            Me.columnProcentVIP = MyBase.Columns("ProcentVIP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDnu = New Global.System.Data.DataColumn("Dnu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDnu)
            Me._columnID_Dnu = New Global.System.Data.DataColumn("ID-Dnu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Dnu.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Dnu")
            Me._columnID_Dnu.ExtendedProperties.Add("Generator_UserColumnName", "ID-Dnu")
            MyBase.Columns.Add(Me._columnID_Dnu)
            Me.columnProcent = New Global.System.Data.DataColumn("Procent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcent)
            Me.columnProcentVIP = New Global.System.Data.DataColumn("ProcentVIP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcentVIP)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_Dnu}, true))
            Me._columnID_Dnu.AutoIncrement = true
            Me._columnID_Dnu.AutoIncrementSeed = 1
            Me._columnID_Dnu.AllowDBNull = false
            Me._columnID_Dnu.ReadOnly = true
            Me._columnID_Dnu.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDnuZastavyRow() As DnuZastavyRow
            Return CType(Me.NewRow,DnuZastavyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DnuZastavyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DnuZastavyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DnuZastavyRowChangedEvent) Is Nothing) Then
                RaiseEvent DnuZastavyRowChanged(Me, New DnuZastavyRowChangeEvent(CType(e.Row,DnuZastavyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DnuZastavyRowChangingEvent) Is Nothing) Then
                RaiseEvent DnuZastavyRowChanging(Me, New DnuZastavyRowChangeEvent(CType(e.Row,DnuZastavyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DnuZastavyRowDeletedEvent) Is Nothing) Then
                RaiseEvent DnuZastavyRowDeleted(Me, New DnuZastavyRowChangeEvent(CType(e.Row,DnuZastavyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DnuZastavyRowDeletingEvent) Is Nothing) Then
                RaiseEvent DnuZastavyRowDeleting(Me, New DnuZastavyRowChangeEvent(CType(e.Row,DnuZastavyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDnuZastavyRow(ByVal row As DnuZastavyRow)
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
            attribute2.FixedValue = "DnuZastavyDataTable"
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
    Partial Public Class Zastavarna2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Zastavarna2Row)
        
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
        
        Private columnDokladZastavarna1 As Global.System.Data.DataColumn
        
        Private columnDatumProdlouzeni As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Zastavarna2"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DokladZastavarna1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDokladZastavarna1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumProdlouzeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumProdlouzeni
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Zastavarna2Row
            Get
                Return CType(Me.Rows(index),Zastavarna2Row)
            End Get
        End Property
        
    End Class
    
End Class
