Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AdresarDataTable
        Inherits Global.System.Data.TypedTableBase(Of AdresarRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PoznamkaAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamkaAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VIPAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIPAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Poznamka2AdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamka2Adresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _ID_AdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_Adresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPVydalAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPVydalAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPPlatnostDoAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPPlatnostDoAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MistoNarozeniAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMistoNarozeniAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PocetSmluvAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetSmluvAdresar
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AdresarRow
            Get
                Return CType(Me.Rows(index),AdresarRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAdresarRow(ByVal row As AdresarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAdresarRow( _
                    ByVal KodAdresar As Integer,  _
                    ByVal DatumAdresar As Date,  _
                    ByVal JmenoAdresar As String,  _
                    ByVal PrijmeniAdresar As String,  _
                    ByVal RCAdresar As String,  _
                    ByVal OPAdresar As String,  _
                    ByVal UliceAdresar As String,  _
                    ByVal MestoAdresar As String,  _
                    ByVal PSCAdresar As String,  _
                    ByVal PoznamkaAdresar As String,  _
                    ByVal VIPAdresar As String,  _
                    ByVal Poznamka2Adresar As String,  _
                    ByVal _ID_Adresar As Integer,  _
                    ByVal OPVydalAdresar As String,  _
                    ByVal OPPlatnostDoAdresar As Date,  _
                    ByVal MistoNarozeniAdresar As String,  _
                    ByVal PocetSmluvAdresar As Integer) As AdresarRow
            Dim rowAdresarRow As AdresarRow = CType(Me.NewRow,AdresarRow)
            Dim columnValuesArray() As Object = New Object() {KodAdresar, DatumAdresar, JmenoAdresar, PrijmeniAdresar, RCAdresar, OPAdresar, UliceAdresar, MestoAdresar, PSCAdresar, PoznamkaAdresar, VIPAdresar, Poznamka2Adresar, _ID_Adresar, OPVydalAdresar, OPPlatnostDoAdresar, MistoNarozeniAdresar, PocetSmluvAdresar}
            rowAdresarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAdresarRow)
            Return rowAdresarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_ID_Adresar(ByVal _ID_Adresar As Integer) As AdresarRow
            Return CType(Me.Rows.Find(New Object() {_ID_Adresar}),AdresarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AdresarDataTable = CType(MyBase.Clone,AdresarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AdresarDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnVIPAdresar = MyBase.Columns("VIPAdresar")
            Me.columnPoznamka2Adresar = MyBase.Columns("Poznamka2Adresar")
            Me._columnID_Adresar = MyBase.Columns("ID-Adresar")
            Me.columnOPVydalAdresar = MyBase.Columns("OPVydalAdresar")
            Me.columnOPPlatnostDoAdresar = MyBase.Columns("OPPlatnostDoAdresar")
            Me.columnMistoNarozeniAdresar = MyBase.Columns("MistoNarozeniAdresar")
            Me.columnPocetSmluvAdresar = MyBase.Columns("PocetSmluvAdresar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnVIPAdresar = New Global.System.Data.DataColumn("VIPAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIPAdresar)
            Me.columnPoznamka2Adresar = New Global.System.Data.DataColumn("Poznamka2Adresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamka2Adresar)
            Me._columnID_Adresar = New Global.System.Data.DataColumn("ID-Adresar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Adresar.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Adresar")
            Me._columnID_Adresar.ExtendedProperties.Add("Generator_UserColumnName", "ID-Adresar")
            MyBase.Columns.Add(Me._columnID_Adresar)
            Me.columnOPVydalAdresar = New Global.System.Data.DataColumn("OPVydalAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPVydalAdresar)
            Me.columnOPPlatnostDoAdresar = New Global.System.Data.DataColumn("OPPlatnostDoAdresar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPPlatnostDoAdresar)
            Me.columnMistoNarozeniAdresar = New Global.System.Data.DataColumn("MistoNarozeniAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMistoNarozeniAdresar)
            Me.columnPocetSmluvAdresar = New Global.System.Data.DataColumn("PocetSmluvAdresar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetSmluvAdresar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_Adresar}, true))
            Me.columnJmenoAdresar.MaxLength = 100
            Me.columnPrijmeniAdresar.MaxLength = 100
            Me.columnRCAdresar.MaxLength = 100
            Me.columnOPAdresar.MaxLength = 100
            Me.columnUliceAdresar.MaxLength = 100
            Me.columnMestoAdresar.MaxLength = 100
            Me.columnPSCAdresar.MaxLength = 100
            Me.columnPoznamkaAdresar.MaxLength = 500
            Me.columnVIPAdresar.MaxLength = 100
            Me.columnPoznamka2Adresar.MaxLength = 300
            Me._columnID_Adresar.AutoIncrementSeed = 1
            Me._columnID_Adresar.AllowDBNull = false
            Me._columnID_Adresar.Unique = true
            Me.columnOPVydalAdresar.MaxLength = 100
            Me.columnMistoNarozeniAdresar.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAdresarRow() As AdresarRow
            Return CType(Me.NewRow,AdresarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AdresarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AdresarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AdresarRowChanged(Me, New AdresarRowChangeEvent(CType(e.Row,AdresarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AdresarRowChanging(Me, New AdresarRowChangeEvent(CType(e.Row,AdresarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AdresarRowDeleted(Me, New AdresarRowChangeEvent(CType(e.Row,AdresarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AdresarRowDeleting(Me, New AdresarRowChangeEvent(CType(e.Row,AdresarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAdresarRow(ByVal row As AdresarRow)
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
            attribute2.FixedValue = "AdresarDataTable"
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
    Partial Public Class ZastavarnaDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZastavarnaRow)
        
        Private _columnID_Zastavarna As Global.System.Data.DataColumn
        
        Private columnSmlouvaZastavarna As Global.System.Data.DataColumn
        
        Private columnRCAdresar As Global.System.Data.DataColumn
        
        Private columnPrijmeniAdresar As Global.System.Data.DataColumn
        
        Private columnDatumZastavyZastavarna As Global.System.Data.DataColumn
        
        Private columnPredmetZastavarna As Global.System.Data.DataColumn
        
        Private columnStavZastavarna As Global.System.Data.DataColumn
        
        Private columnUctovalZastavrna As Global.System.Data.DataColumn
        
        Private columnVIPZastavarna As Global.System.Data.DataColumn
        
        Private columnSkupiny As Global.System.Data.DataColumn
        
        Private columnDatumVyplaceniZastavarna As Global.System.Data.DataColumn
        
        Private columnDatumZruseniZastavarna As Global.System.Data.DataColumn
        
        Private columnDatumPrevedeniZastavarna As Global.System.Data.DataColumn
        
        Private columnPoznamkaZastavarna As Global.System.Data.DataColumn
        
        Private columnProdlouzeniZastavarna As Global.System.Data.DataColumn
        
        Private columnZastavenoZaZastavarna As Global.System.Data.DataColumn
        
        Private columnPoplatekZastavarna As Global.System.Data.DataColumn
        
        Private columnVracenoZastavarna As Global.System.Data.DataColumn
        
        Private columnProdejZastavarna As Global.System.Data.DataColumn
        
        Private columnDnuZastavarna As Global.System.Data.DataColumn
        
        Private columnJmenoAdresar As Global.System.Data.DataColumn
        
        Private columnPocetKovuZastavarna As Global.System.Data.DataColumn
        
        Private columnPrislusenstviZastavarna As Global.System.Data.DataColumn
        
        Private columnGramuZastavarna As Global.System.Data.DataColumn
        
        Private columnKcZaGramZastavarna As Global.System.Data.DataColumn
        
        Private columnRyzostZastavarna As Global.System.Data.DataColumn
        
        Private columnPoznamka2Zastavarna As Global.System.Data.DataColumn
        
        Private columnDatumProdlouzeni As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Zastavarna"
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
        Public ReadOnly Property SmlouvaZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmlouvaZastavarna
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
        Public ReadOnly Property PrijmeniAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrijmeniAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumZastavyZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumZastavyZastavarna
            End Get
        End Property
        
    End Class
    
End Class
