Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaloobchodPredmetDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaloobchodPredmetRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodPredmetRowDeleting As MaloobchodPredmetRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodPredmetRowDeleted As MaloobchodPredmetRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMaloobchodPredmetRow(ByVal row As MaloobchodPredmetRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMaloobchodPredmetRow( _
                    ByVal _ID_Mal As Integer,  _
                    ByVal DatumNakupuMal As Date,  _
                    ByVal DatumProdejeMal As Date,  _
                    ByVal DatumZruseniMal As Date,  _
                    ByVal PredmetMal As String,  _
                    ByVal PoznamkaMal As String,  _
                    ByVal Poznamka2Mal As String,  _
                    ByVal StavMal As String,  _
                    ByVal KodSkupinyMal As Integer,  _
                    ByVal KodDodavateleMal As Integer,  _
                    ByVal FaCisloMal As String,  _
                    ByVal UctovalMal As String,  _
                    ByVal DokladMal As String,  _
                    ByVal NakupMalBezDPH As Decimal,  _
                    ByVal NakupMalDPH As Decimal,  _
                    ByVal NakupMalSDPH As Decimal,  _
                    ByVal NakupMalBezDPHc As Decimal,  _
                    ByVal NakupMalDPHc As Decimal,  _
                    ByVal NakupMalSDPHc As Decimal,  _
                    ByVal KusuMal As Decimal,  _
                    ByVal ProdejMalBezDPH As Decimal,  _
                    ByVal ProdejMalDPH As Decimal,  _
                    ByVal ProdejMalSPDH As Decimal,  _
                    ByVal ProdejMalBezDPHc As Decimal,  _
                    ByVal ProdejMalDPHc As Decimal,  _
                    ByVal ProdejMalSDPHc As Decimal,  _
                    ByVal EanMal As String) As MaloobchodPredmetRow
            Dim rowMaloobchodPredmetRow As MaloobchodPredmetRow = CType(Me.NewRow,MaloobchodPredmetRow)
            Dim columnValuesArray() As Object = New Object() {_ID_Mal, DatumNakupuMal, DatumProdejeMal, DatumZruseniMal, PredmetMal, PoznamkaMal, Poznamka2Mal, StavMal, KodSkupinyMal, KodDodavateleMal, FaCisloMal, UctovalMal, DokladMal, NakupMalBezDPH, NakupMalDPH, NakupMalSDPH, NakupMalBezDPHc, NakupMalDPHc, NakupMalSDPHc, KusuMal, ProdejMalBezDPH, ProdejMalDPH, ProdejMalSPDH, ProdejMalBezDPHc, ProdejMalDPHc, ProdejMalSDPHc, EanMal}
            rowMaloobchodPredmetRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMaloobchodPredmetRow)
            Return rowMaloobchodPredmetRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_ID_Mal(ByVal _ID_Mal As Integer) As MaloobchodPredmetRow
            Return CType(Me.Rows.Find(New Object() {_ID_Mal}),MaloobchodPredmetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MaloobchodPredmetDataTable = CType(MyBase.Clone,MaloobchodPredmetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MaloobchodPredmetDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnID_Mal = MyBase.Columns("ID-Mal")
            Me.columnDatumNakupuMal = MyBase.Columns("DatumNakupuMal")
            Me.columnDatumProdejeMal = MyBase.Columns("DatumProdejeMal")
            Me.columnDatumZruseniMal = MyBase.Columns("DatumZruseniMal")
            Me.columnPredmetMal = MyBase.Columns("PredmetMal")
            Me.columnPoznamkaMal = MyBase.Columns("PoznamkaMal")
            Me.columnPoznamka2Mal = MyBase.Columns("Poznamka2Mal")
            Me.columnStavMal = MyBase.Columns("StavMal")
            Me.columnKodSkupinyMal = MyBase.Columns("KodSkupinyMal")
            Me.columnKodDodavateleMal = MyBase.Columns("KodDodavateleMal")
            Me.columnFaCisloMal = MyBase.Columns("FaCisloMal")
            Me.columnUctovalMal = MyBase.Columns("UctovalMal")
            Me.columnDokladMal = MyBase.Columns("DokladMal")
            Me.columnNakupMalBezDPH = MyBase.Columns("NakupMalBezDPH")
            Me.columnNakupMalDPH = MyBase.Columns("NakupMalDPH")
            Me.columnNakupMalSDPH = MyBase.Columns("NakupMalSDPH")
            Me.columnNakupMalBezDPHc = MyBase.Columns("NakupMalBezDPHc")
            Me.columnNakupMalDPHc = MyBase.Columns("NakupMalDPHc")
            Me.columnNakupMalSDPHc = MyBase.Columns("NakupMalSDPHc")
            Me.columnKusuMal = MyBase.Columns("KusuMal")
            Me.columnProdejMalBezDPH = MyBase.Columns("ProdejMalBezDPH")
            Me.columnProdejMalDPH = MyBase.Columns("ProdejMalDPH")
            Me.columnProdejMalSPDH = MyBase.Columns("ProdejMalSPDH")
            Me.columnProdejMalBezDPHc = MyBase.Columns("ProdejMalBezDPHc")
            Me.columnProdejMalDPHc = MyBase.Columns("ProdejMalDPHc")
            Me.columnProdejMalSDPHc = MyBase.Columns("ProdejMalSDPHc")
            Me.columnEanMal = MyBase.Columns("EanMal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnID_Mal = New Global.System.Data.DataColumn("ID-Mal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Mal.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Mal")
            Me._columnID_Mal.ExtendedProperties.Add("Generator_UserColumnName", "ID-Mal")
            MyBase.Columns.Add(Me._columnID_Mal)
            Me.columnDatumNakupuMal = New Global.System.Data.DataColumn("DatumNakupuMal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumNakupuMal)
            Me.columnDatumProdejeMal = New Global.System.Data.DataColumn("DatumProdejeMal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumProdejeMal)
            Me.columnDatumZruseniMal = New Global.System.Data.DataColumn("DatumZruseniMal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumZruseniMal)
            Me.columnPredmetMal = New Global.System.Data.DataColumn("PredmetMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredmetMal)
            Me.columnPoznamkaMal = New Global.System.Data.DataColumn("PoznamkaMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamkaMal)
            Me.columnPoznamka2Mal = New Global.System.Data.DataColumn("Poznamka2Mal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamka2Mal)
            Me.columnStavMal = New Global.System.Data.DataColumn("StavMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavMal)
            Me.columnKodSkupinyMal = New Global.System.Data.DataColumn("KodSkupinyMal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodSkupinyMal)
            Me.columnKodDodavateleMal = New Global.System.Data.DataColumn("KodDodavateleMal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodDodavateleMal)
            Me.columnFaCisloMal = New Global.System.Data.DataColumn("FaCisloMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaCisloMal)
            Me.columnUctovalMal = New Global.System.Data.DataColumn("UctovalMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUctovalMal)
            Me.columnDokladMal = New Global.System.Data.DataColumn("DokladMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDokladMal)
            Me.columnNakupMalBezDPH = New Global.System.Data.DataColumn("NakupMalBezDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalBezDPH)
            Me.columnNakupMalDPH = New Global.System.Data.DataColumn("NakupMalDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalDPH)
            Me.columnNakupMalSDPH = New Global.System.Data.DataColumn("NakupMalSDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalSDPH)
            Me.columnNakupMalBezDPHc = New Global.System.Data.DataColumn("NakupMalBezDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalBezDPHc)
            Me.columnNakupMalDPHc = New Global.System.Data.DataColumn("NakupMalDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalDPHc)
            Me.columnNakupMalSDPHc = New Global.System.Data.DataColumn("NakupMalSDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalSDPHc)
            Me.columnKusuMal = New Global.System.Data.DataColumn("KusuMal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKusuMal)
            Me.columnProdejMalBezDPH = New Global.System.Data.DataColumn("ProdejMalBezDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalBezDPH)
            Me.columnProdejMalDPH = New Global.System.Data.DataColumn("ProdejMalDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalDPH)
            Me.columnProdejMalSPDH = New Global.System.Data.DataColumn("ProdejMalSPDH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalSPDH)
            Me.columnProdejMalBezDPHc = New Global.System.Data.DataColumn("ProdejMalBezDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalBezDPHc)
            Me.columnProdejMalDPHc = New Global.System.Data.DataColumn("ProdejMalDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalDPHc)
            Me.columnProdejMalSDPHc = New Global.System.Data.DataColumn("ProdejMalSDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalSDPHc)
            Me.columnEanMal = New Global.System.Data.DataColumn("EanMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEanMal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_Mal}, true))
            Me._columnID_Mal.AllowDBNull = false
            Me._columnID_Mal.Unique = true
            Me.columnPredmetMal.MaxLength = 200
            Me.columnPoznamkaMal.MaxLength = 500
            Me.columnPoznamka2Mal.MaxLength = 500
            Me.columnStavMal.MaxLength = 100
            Me.columnFaCisloMal.MaxLength = 100
            Me.columnUctovalMal.MaxLength = 100
            Me.columnDokladMal.MaxLength = 100
            Me.columnEanMal.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMaloobchodPredmetRow() As MaloobchodPredmetRow
            Return CType(Me.NewRow,MaloobchodPredmetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MaloobchodPredmetRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MaloobchodPredmetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MaloobchodPredmetRowChanged(Me, New MaloobchodPredmetRowChangeEvent(CType(e.Row,MaloobchodPredmetRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MaloobchodPredmetRowChanging(Me, New MaloobchodPredmetRowChangeEvent(CType(e.Row,MaloobchodPredmetRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MaloobchodPredmetRowDeleted(Me, New MaloobchodPredmetRowChangeEvent(CType(e.Row,MaloobchodPredmetRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MaloobchodPredmetRowDeleting(Me, New MaloobchodPredmetRowChangeEvent(CType(e.Row,MaloobchodPredmetRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMaloobchodPredmetRow(ByVal row As MaloobchodPredmetRow)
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
            attribute2.FixedValue = "MaloobchodPredmetDataTable"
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
    Partial Public Class MaloobchodKosikDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaloobchodKosikRow)
        
        Private _columnID_Kosik As Global.System.Data.DataColumn
        
        Private columnNazevKosik As Global.System.Data.DataColumn
        
        Private columnKsKosik As Global.System.Data.DataColumn
        
        Private columnZaKsKosik As Global.System.Data.DataColumn
        
        Private columnCelkemKosik As Global.System.Data.DataColumn
        
        Private columnEANKosik As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MaloobchodKosik"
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
        Public ReadOnly Property _ID_KosikColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_Kosik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NazevKosikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazevKosik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KsKosikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKsKosik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZaKsKosikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaKsKosik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CelkemKosikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelkemKosik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EANKosikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEANKosik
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MaloobchodKosikRow
            Get
                Return CType(Me.Rows(index),MaloobchodKosikRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodKosikRowChanging As MaloobchodKosikRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodKosikRowChanged As MaloobchodKosikRowChangeEventHandler
        
    End Class
    
End Class
