Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VaPDataTable
        Inherits Global.System.Data.TypedTableBase(Of VaPRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSmlouvaVaP = New Global.System.Data.DataColumn("SmlouvaVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmlouvaVaP)
            Me.columnDokladVaP = New Global.System.Data.DataColumn("DokladVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDokladVaP)
            Me.columnDatumVykupuVaP = New Global.System.Data.DataColumn("DatumVykupuVaP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumVykupuVaP)
            Me.columnDatumProdejeVaP = New Global.System.Data.DataColumn("DatumProdejeVaP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumProdejeVaP)
            Me.columnSmlouvaPrevodVaP = New Global.System.Data.DataColumn("SmlouvaPrevodVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmlouvaPrevodVaP)
            Me.columnDatumZruseniVaP = New Global.System.Data.DataColumn("DatumZruseniVaP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumZruseniVaP)
            Me.columnKodSkupinyVaP = New Global.System.Data.DataColumn("KodSkupinyVaP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodSkupinyVaP)
            Me.columnKodAdresareVaP = New Global.System.Data.DataColumn("KodAdresareVaP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodAdresareVaP)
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
            Me.columnStavVaP = New Global.System.Data.DataColumn("StavVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavVaP)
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
            Me.columnOstatniVaP = New Global.System.Data.DataColumn("OstatniVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOstatniVaP)
            Me.columnVIPVaP = New Global.System.Data.DataColumn("VIPVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIPVaP)
            Me.columnUctovalVaP = New Global.System.Data.DataColumn("UctovalVaP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUctovalVaP)
            Me.columnPocetKovuVaP = New Global.System.Data.DataColumn("PocetKovuVaP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetKovuVaP)
            Me._columnID_VaP = New Global.System.Data.DataColumn("ID-VaP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_VaP.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_VaP")
            Me._columnID_VaP.ExtendedProperties.Add("Generator_UserColumnName", "ID-VaP")
            MyBase.Columns.Add(Me._columnID_VaP)
            Me.columnDatumPrevoduVaP = New Global.System.Data.DataColumn("DatumPrevoduVaP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumPrevoduVaP)
            Me.columnSkupiny = New Global.System.Data.DataColumn("Skupiny", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkupiny)
            Me.columnPrijmeniAdresar = New Global.System.Data.DataColumn("PrijmeniAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrijmeniAdresar)
            Me.columnJmenoAdresar = New Global.System.Data.DataColumn("JmenoAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJmenoAdresar)
            Me.columnRCAdresar = New Global.System.Data.DataColumn("RCAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCAdresar)
            Me.columnDatumReklamaceVaP = New Global.System.Data.DataColumn("DatumReklamaceVaP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumReklamaceVaP)
            Me.columnSmlouvaVaP.ReadOnly = true
            Me.columnSmlouvaVaP.MaxLength = 100
            Me.columnDokladVaP.ReadOnly = true
            Me.columnDokladVaP.MaxLength = 100
            Me.columnDatumVykupuVaP.ReadOnly = true
            Me.columnDatumProdejeVaP.ReadOnly = true
            Me.columnSmlouvaPrevodVaP.ReadOnly = true
            Me.columnSmlouvaPrevodVaP.MaxLength = 100
            Me.columnDatumZruseniVaP.ReadOnly = true
            Me.columnKodSkupinyVaP.ReadOnly = true
            Me.columnKodAdresareVaP.ReadOnly = true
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
            Me.columnStavVaP.ReadOnly = true
            Me.columnStavVaP.MaxLength = 100
            Me.columnNakupVaP.ReadOnly = true
            Me.columnRabatVaP.ReadOnly = true
            Me.columnProdejVaP.ReadOnly = true
            Me.columnDoporucenyVaP.ReadOnly = true
            Me.columnGramuVaP.ReadOnly = true
            Me.columnKcZaGramVaP.ReadOnly = true
            Me.columnRyzostVaP.ReadOnly = true
            Me.columnRyzostVaP.MaxLength = 100
            Me.columnOstatniVaP.ReadOnly = true
            Me.columnOstatniVaP.MaxLength = 100
            Me.columnVIPVaP.ReadOnly = true
            Me.columnVIPVaP.MaxLength = 100
            Me.columnUctovalVaP.ReadOnly = true
            Me.columnUctovalVaP.MaxLength = 100
            Me.columnPocetKovuVaP.ReadOnly = true
            Me.columnDatumPrevoduVaP.ReadOnly = true
            Me.columnSkupiny.ReadOnly = true
            Me.columnSkupiny.MaxLength = 100
            Me.columnPrijmeniAdresar.ReadOnly = true
            Me.columnPrijmeniAdresar.MaxLength = 100
            Me.columnJmenoAdresar.ReadOnly = true
            Me.columnJmenoAdresar.MaxLength = 100
            Me.columnRCAdresar.ReadOnly = true
            Me.columnRCAdresar.MaxLength = 100
            Me.columnDatumReklamaceVaP.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVaPRow() As VaPRow
            Return CType(Me.NewRow,VaPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VaPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VaPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VaPRowChangedEvent) Is Nothing) Then
                RaiseEvent VaPRowChanged(Me, New VaPRowChangeEvent(CType(e.Row,VaPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VaPRowChangingEvent) Is Nothing) Then
                RaiseEvent VaPRowChanging(Me, New VaPRowChangeEvent(CType(e.Row,VaPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VaPRowDeletedEvent) Is Nothing) Then
                RaiseEvent VaPRowDeleted(Me, New VaPRowChangeEvent(CType(e.Row,VaPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VaPRowDeletingEvent) Is Nothing) Then
                RaiseEvent VaPRowDeleting(Me, New VaPRowChangeEvent(CType(e.Row,VaPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVaPRow(ByVal row As VaPRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As _MyDatabase_1DataSet = New _MyDatabase_1DataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "VaPDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class VaP1DataTable
        Inherits Global.System.Data.TypedTableBase(Of VaP1Row)
        
        Private columnNakupVaP1 As Global.System.Data.DataColumn
        
        Private columnRabatVaP2 As Global.System.Data.DataColumn
        
        Private columnProdejVaP3 As Global.System.Data.DataColumn
        
        Private columnDoporucenyVaP4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VaP1"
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
        Public ReadOnly Property NakupVaP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupVaP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RabatVaP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRabatVaP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejVaP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejVaP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DoporucenyVaP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoporucenyVaP4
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VaP1Row
            Get
                Return CType(Me.Rows(index),VaP1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaP1RowChanging As VaP1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaP1RowChanged As VaP1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaP1RowDeleting As VaP1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaP1RowDeleted As VaP1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVaP1Row(ByVal row As VaP1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVaP1Row(ByVal NakupVaP1 As Decimal, ByVal RabatVaP2 As Decimal, ByVal ProdejVaP3 As Decimal, ByVal DoporucenyVaP4 As Decimal) As VaP1Row
            Dim rowVaP1Row As VaP1Row = CType(Me.NewRow,VaP1Row)
            Dim columnValuesArray() As Object = New Object() {NakupVaP1, RabatVaP2, ProdejVaP3, DoporucenyVaP4}
            rowVaP1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowVaP1Row)
            Return rowVaP1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VaP1DataTable = CType(MyBase.Clone,VaP1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VaP1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNakupVaP1 = MyBase.Columns("NakupVaP1")
            Me.columnRabatVaP2 = MyBase.Columns("RabatVaP2")
            Me.columnProdejVaP3 = MyBase.Columns("ProdejVaP3")
            Me.columnDoporucenyVaP4 = MyBase.Columns("DoporucenyVaP4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNakupVaP1 = New Global.System.Data.DataColumn("NakupVaP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupVaP1)
            Me.columnRabatVaP2 = New Global.System.Data.DataColumn("RabatVaP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRabatVaP2)
            Me.columnProdejVaP3 = New Global.System.Data.DataColumn("ProdejVaP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejVaP3)
            Me.columnDoporucenyVaP4 = New Global.System.Data.DataColumn("DoporucenyVaP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoporucenyVaP4)
            Me.columnNakupVaP1.ReadOnly = true
            Me.columnRabatVaP2.ReadOnly = true
            Me.columnProdejVaP3.ReadOnly = true
            Me.columnDoporucenyVaP4.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVaP1Row() As VaP1Row
            Return CType(Me.NewRow,VaP1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VaP1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VaP1Row)
        End Function
        
    End Class
    
End Class
