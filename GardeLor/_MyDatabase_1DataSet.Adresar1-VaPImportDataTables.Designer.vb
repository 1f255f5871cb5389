Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Adresar1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Adresar1Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Adresar1RowDeleting As Adresar1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Adresar1RowDeleted As Adresar1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAdresar1Row(ByVal row As Adresar1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAdresar1Row(ByVal _ID_Adresar As Integer, ByVal KodAdresar As Integer, ByVal DatumAdresar As Date, ByVal JmenoAdresar As String, ByVal PrijmeniAdresar As String, ByVal RCAdresar As String, ByVal OPAdresar As String, ByVal UliceAdresar As String, ByVal MestoAdresar As String, ByVal PSCAdresar As String, ByVal PoznamkaAdresar As String, ByVal Poznamka2Adresar As String, ByVal PocetSmluvAdresar As Integer, ByVal VIPAdresar As String, ByVal OPVydalAdresar As String, ByVal OPPlatnostDoAdresar As Date, ByVal MistoNarozeniAdresar As String) As Adresar1Row
            Dim rowAdresar1Row As Adresar1Row = CType(Me.NewRow,Adresar1Row)
            Dim columnValuesArray() As Object = New Object() {_ID_Adresar, KodAdresar, DatumAdresar, JmenoAdresar, PrijmeniAdresar, RCAdresar, OPAdresar, UliceAdresar, MestoAdresar, PSCAdresar, PoznamkaAdresar, Poznamka2Adresar, PocetSmluvAdresar, VIPAdresar, OPVydalAdresar, OPPlatnostDoAdresar, MistoNarozeniAdresar}
            rowAdresar1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowAdresar1Row)
            Return rowAdresar1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_ID_Adresar(ByVal _ID_Adresar As Integer) As Adresar1Row
            Return CType(Me.Rows.Find(New Object() {_ID_Adresar}),Adresar1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Adresar1DataTable = CType(MyBase.Clone,Adresar1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Adresar1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnID_Adresar = MyBase.Columns("ID-Adresar")
            Me.columnKodAdresar = MyBase.Columns("KodAdresar")
            Me.columnDatumAdresar = MyBase.Columns("DatumAdresar")
            Me.columnJmenoAdresar = MyBase.Columns("JmenoAdresar")
            Me.columnPrijmeniAdresar = MyBase.Columns("PrijmeniAdresar")
            Me.columnRCAdresar = MyBase.Columns("RCAdresar")
            Me.columnOPAdresar = MyBase.Columns("OPAdresar")
            Me.columnUliceAdresar = MyBase.Columns("UliceAdresar")
            Me.columnMestoAdresar = MyBase.Columns("MestoAdresar")
            Me.columnPSCAdresar = MyBase.Columns("PSCAdresar")
            Me.columnPoznamkaAdresar = MyBase.Columns("PoznamkaAdresar")
            Me.columnPoznamka2Adresar = MyBase.Columns("Poznamka2Adresar")
            Me.columnPocetSmluvAdresar = MyBase.Columns("PocetSmluvAdresar")
            Me.columnVIPAdresar = MyBase.Columns("VIPAdresar")
            Me.columnOPVydalAdresar = MyBase.Columns("OPVydalAdresar")
            Me.columnOPPlatnostDoAdresar = MyBase.Columns("OPPlatnostDoAdresar")
            Me.columnMistoNarozeniAdresar = MyBase.Columns("MistoNarozeniAdresar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnID_Adresar = New Global.System.Data.DataColumn("ID-Adresar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Adresar.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Adresar")
            Me._columnID_Adresar.ExtendedProperties.Add("Generator_UserColumnName", "ID-Adresar")
            MyBase.Columns.Add(Me._columnID_Adresar)
            Me.columnKodAdresar = New Global.System.Data.DataColumn("KodAdresar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodAdresar)
            Me.columnDatumAdresar = New Global.System.Data.DataColumn("DatumAdresar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumAdresar)
            Me.columnJmenoAdresar = New Global.System.Data.DataColumn("JmenoAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJmenoAdresar)
            Me.columnPrijmeniAdresar = New Global.System.Data.DataColumn("PrijmeniAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrijmeniAdresar)
            Me.columnRCAdresar = New Global.System.Data.DataColumn("RCAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCAdresar)
            Me.columnOPAdresar = New Global.System.Data.DataColumn("OPAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPAdresar)
            Me.columnUliceAdresar = New Global.System.Data.DataColumn("UliceAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUliceAdresar)
            Me.columnMestoAdresar = New Global.System.Data.DataColumn("MestoAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMestoAdresar)
            Me.columnPSCAdresar = New Global.System.Data.DataColumn("PSCAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSCAdresar)
            Me.columnPoznamkaAdresar = New Global.System.Data.DataColumn("PoznamkaAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamkaAdresar)
            Me.columnPoznamka2Adresar = New Global.System.Data.DataColumn("Poznamka2Adresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamka2Adresar)
            Me.columnPocetSmluvAdresar = New Global.System.Data.DataColumn("PocetSmluvAdresar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetSmluvAdresar)
            Me.columnVIPAdresar = New Global.System.Data.DataColumn("VIPAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIPAdresar)
            Me.columnOPVydalAdresar = New Global.System.Data.DataColumn("OPVydalAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPVydalAdresar)
            Me.columnOPPlatnostDoAdresar = New Global.System.Data.DataColumn("OPPlatnostDoAdresar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPPlatnostDoAdresar)
            Me.columnMistoNarozeniAdresar = New Global.System.Data.DataColumn("MistoNarozeniAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMistoNarozeniAdresar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_Adresar}, true))
            Me._columnID_Adresar.AllowDBNull = false
            Me._columnID_Adresar.Unique = true
            Me.columnJmenoAdresar.MaxLength = 100
            Me.columnPrijmeniAdresar.MaxLength = 100
            Me.columnRCAdresar.MaxLength = 100
            Me.columnOPAdresar.MaxLength = 100
            Me.columnUliceAdresar.MaxLength = 100
            Me.columnMestoAdresar.MaxLength = 100
            Me.columnPSCAdresar.MaxLength = 100
            Me.columnPoznamkaAdresar.MaxLength = 100
            Me.columnPoznamka2Adresar.MaxLength = 100
            Me.columnVIPAdresar.MaxLength = 100
            Me.columnOPVydalAdresar.MaxLength = 100
            Me.columnMistoNarozeniAdresar.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAdresar1Row() As Adresar1Row
            Return CType(Me.NewRow,Adresar1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Adresar1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Adresar1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Adresar1RowChangedEvent) Is Nothing) Then
                RaiseEvent Adresar1RowChanged(Me, New Adresar1RowChangeEvent(CType(e.Row,Adresar1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Adresar1RowChangingEvent) Is Nothing) Then
                RaiseEvent Adresar1RowChanging(Me, New Adresar1RowChangeEvent(CType(e.Row,Adresar1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Adresar1RowDeletedEvent) Is Nothing) Then
                RaiseEvent Adresar1RowDeleted(Me, New Adresar1RowChangeEvent(CType(e.Row,Adresar1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Adresar1RowDeletingEvent) Is Nothing) Then
                RaiseEvent Adresar1RowDeleting(Me, New Adresar1RowChangeEvent(CType(e.Row,Adresar1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAdresar1Row(ByVal row As Adresar1Row)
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
            attribute2.FixedValue = "Adresar1DataTable"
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
    Partial Public Class VaPImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of VaPImportRow)
        
        Private _columnID_VaP As Global.System.Data.DataColumn
        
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
        
        Private columnDatumPrevoduVaP As Global.System.Data.DataColumn
        
        Private columnDatumReklamaceVaP As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VaPImport"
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
        
    End Class
    
End Class
