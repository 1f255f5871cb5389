Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VaPImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of VaPImportRow)
        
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
        Public ReadOnly Property DatumPrevoduVaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumPrevoduVaP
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VaPImportRow
            Get
                Return CType(Me.Rows(index),VaPImportRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaPImportRowChanging As VaPImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaPImportRowChanged As VaPImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaPImportRowDeleting As VaPImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VaPImportRowDeleted As VaPImportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVaPImportRow(ByVal row As VaPImportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVaPImportRow( _
                    ByVal _ID_VaP As Integer,  _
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
                    ByVal DatumPrevoduVaP As Date,  _
                    ByVal DatumReklamaceVaP As Date) As VaPImportRow
            Dim rowVaPImportRow As VaPImportRow = CType(Me.NewRow,VaPImportRow)
            Dim columnValuesArray() As Object = New Object() {_ID_VaP, SmlouvaVaP, DokladVaP, DatumVykupuVaP, DatumProdejeVaP, SmlouvaPrevodVaP, DatumZruseniVaP, KodSkupinyVaP, KodAdresareVaP, PredmetVaP, PoznamkaVaP, Poznamka2VaP, PrislusenstviVaP, SerioveCisloVaP, StavVaP, NakupVaP, RabatVaP, ProdejVaP, DoporucenyVaP, GramuVaP, KcZaGramVaP, RyzostVaP, OstatniVaP, VIPVaP, UctovalVaP, PocetKovuVaP, DatumPrevoduVaP, DatumReklamaceVaP}
            rowVaPImportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVaPImportRow)
            Return rowVaPImportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_ID_VaP(ByVal _ID_VaP As Integer) As VaPImportRow
            Return CType(Me.Rows.Find(New Object() {_ID_VaP}),VaPImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VaPImportDataTable = CType(MyBase.Clone,VaPImportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VaPImportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnID_VaP = MyBase.Columns("ID-VaP")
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
            Me.columnDatumPrevoduVaP = MyBase.Columns("DatumPrevoduVaP")
            Me.columnDatumReklamaceVaP = MyBase.Columns("DatumReklamaceVaP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnID_VaP = New Global.System.Data.DataColumn("ID-VaP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_VaP.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_VaP")
            Me._columnID_VaP.ExtendedProperties.Add("Generator_UserColumnName", "ID-VaP")
            MyBase.Columns.Add(Me._columnID_VaP)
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
            Me.columnDatumPrevoduVaP = New Global.System.Data.DataColumn("DatumPrevoduVaP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumPrevoduVaP)
            Me.columnDatumReklamaceVaP = New Global.System.Data.DataColumn("DatumReklamaceVaP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumReklamaceVaP)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_VaP}, true))
            Me._columnID_VaP.AllowDBNull = false
            Me._columnID_VaP.Unique = true
            Me.columnSmlouvaVaP.MaxLength = 100
            Me.columnDokladVaP.MaxLength = 100
            Me.columnSmlouvaPrevodVaP.MaxLength = 100
            Me.columnPredmetVaP.MaxLength = 100
            Me.columnPoznamkaVaP.MaxLength = 500
            Me.columnPoznamka2VaP.MaxLength = 500
            Me.columnPrislusenstviVaP.MaxLength = 500
            Me.columnSerioveCisloVaP.MaxLength = 100
            Me.columnStavVaP.MaxLength = 100
            Me.columnRyzostVaP.MaxLength = 100
            Me.columnOstatniVaP.MaxLength = 100
            Me.columnVIPVaP.MaxLength = 100
            Me.columnUctovalVaP.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVaPImportRow() As VaPImportRow
            Return CType(Me.NewRow,VaPImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VaPImportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VaPImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VaPImportRowChangedEvent) Is Nothing) Then
                RaiseEvent VaPImportRowChanged(Me, New VaPImportRowChangeEvent(CType(e.Row,VaPImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VaPImportRowChangingEvent) Is Nothing) Then
                RaiseEvent VaPImportRowChanging(Me, New VaPImportRowChangeEvent(CType(e.Row,VaPImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VaPImportRowDeletedEvent) Is Nothing) Then
                RaiseEvent VaPImportRowDeleted(Me, New VaPImportRowChangeEvent(CType(e.Row,VaPImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VaPImportRowDeletingEvent) Is Nothing) Then
                RaiseEvent VaPImportRowDeleting(Me, New VaPImportRowChangeEvent(CType(e.Row,VaPImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVaPImportRow(ByVal row As VaPImportRow)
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
            attribute2.FixedValue = "VaPImportDataTable"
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
    Partial Public Class KomiseImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of KomiseImportRow)
        
        Private _columnID_Komise As Global.System.Data.DataColumn
        
        Private columnSmlouvaKomise As Global.System.Data.DataColumn
        
        Private columnDokladKomise As Global.System.Data.DataColumn
        
        Private columnDatumKomise As Global.System.Data.DataColumn
        
        Private columnDatumProdejeKomise As Global.System.Data.DataColumn
        
        Private columnDatumVyplaceniKomise As Global.System.Data.DataColumn
        
        Private columnDadumZruseniKomise As Global.System.Data.DataColumn
        
        Private columnDatumReklamaceKomise As Global.System.Data.DataColumn
        
        Private columnDatumPrevoduKomise As Global.System.Data.DataColumn
        
        Private columnKodSkupinyKomise As Global.System.Data.DataColumn
        
        Private columnKodAdresareKomise As Global.System.Data.DataColumn
        
        Private columnPredmetKomise As Global.System.Data.DataColumn
        
        Private columnPoznamkaKomise As Global.System.Data.DataColumn
        
        Private columnPoznamka2Komise As Global.System.Data.DataColumn
        
        Private columnPrislusenstviKomise As Global.System.Data.DataColumn
        
        Private columnSerioveCisloKomise As Global.System.Data.DataColumn
        
        Private columnStavKomise As Global.System.Data.DataColumn
        
        Private columnNakupKomise As Global.System.Data.DataColumn
        
        Private columnRabatKomise As Global.System.Data.DataColumn
        
        Private columnProdejKomise As Global.System.Data.DataColumn
        
        Private columnDoporucenyKomise As Global.System.Data.DataColumn
        
        Private columnGramuKomise As Global.System.Data.DataColumn
        
        Private columnKcZaGramKomise As Global.System.Data.DataColumn
        
        Private columnRyzostKomise As Global.System.Data.DataColumn
        
        Private columnOstatniKomise As Global.System.Data.DataColumn
        
        Private columnPocetKovuKomise As Global.System.Data.DataColumn
        
        Private columnUctovalKomise As Global.System.Data.DataColumn
        
        Private columnDnuKomise As Global.System.Data.DataColumn
        
        Private columnVIPKomise As Global.System.Data.DataColumn
        
    End Class
    
End Class
