Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaloobchodSklademDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaloobchodSklademRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnID_Mal = New Global.System.Data.DataColumn("ID-Mal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Mal.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Mal")
            Me._columnID_Mal.ExtendedProperties.Add("Generator_UserColumnName", "ID-Mal")
            Me.Columns.Add(Me._columnID_Mal)
            Me.columnDatumNakupuMal = New Global.System.Data.DataColumn("DatumNakupuMal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatumNakupuMal)
            Me.columnDatumProdejeMal = New Global.System.Data.DataColumn("DatumProdejeMal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatumProdejeMal)
            Me.columnDatumZruseniMal = New Global.System.Data.DataColumn("DatumZruseniMal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatumZruseniMal)
            Me.columnPredmetMal = New Global.System.Data.DataColumn("PredmetMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPredmetMal)
            Me.columnPoznamkaMal = New Global.System.Data.DataColumn("PoznamkaMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPoznamkaMal)
            Me.columnPoznamka2Mal = New Global.System.Data.DataColumn("Poznamka2Mal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPoznamka2Mal)
            Me.columnStavMal = New Global.System.Data.DataColumn("StavMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnStavMal)
            Me.columnFaCisloMal = New Global.System.Data.DataColumn("FaCisloMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFaCisloMal)
            Me.columnUctovalMal = New Global.System.Data.DataColumn("UctovalMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUctovalMal)
            Me.columnDokladMal = New Global.System.Data.DataColumn("DokladMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDokladMal)
            Me.columnNakupMalBezDPH = New Global.System.Data.DataColumn("NakupMalBezDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNakupMalBezDPH)
            Me.columnNakupMalDPH = New Global.System.Data.DataColumn("NakupMalDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNakupMalDPH)
            Me.columnNakupMalSDPH = New Global.System.Data.DataColumn("NakupMalSDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNakupMalSDPH)
            Me.columnNakupMalBezDPHc = New Global.System.Data.DataColumn("NakupMalBezDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNakupMalBezDPHc)
            Me.columnNakupMalDPHc = New Global.System.Data.DataColumn("NakupMalDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNakupMalDPHc)
            Me.columnNakupMalSDPHc = New Global.System.Data.DataColumn("NakupMalSDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNakupMalSDPHc)
            Me.columnKusuMal = New Global.System.Data.DataColumn("KusuMal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKusuMal)
            Me.columnProdejMalBezDPH = New Global.System.Data.DataColumn("ProdejMalBezDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProdejMalBezDPH)
            Me.columnProdejMalDPH = New Global.System.Data.DataColumn("ProdejMalDPH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProdejMalDPH)
            Me.columnProdejMalSPDH = New Global.System.Data.DataColumn("ProdejMalSPDH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProdejMalSPDH)
            Me.columnProdejMalBezDPHc = New Global.System.Data.DataColumn("ProdejMalBezDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProdejMalBezDPHc)
            Me.columnProdejMalDPHc = New Global.System.Data.DataColumn("ProdejMalDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProdejMalDPHc)
            Me.columnProdejMalSDPHc = New Global.System.Data.DataColumn("ProdejMalSDPHc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProdejMalSDPHc)
            Me.columnEanMal = New Global.System.Data.DataColumn("EanMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEanMal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_Mal}, true))
            Me._columnID_Mal.AllowDBNull = false
            Me._columnID_Mal.Unique = true
            Me.columnPredmetMal.MaxLength = 100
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
        Public Function NewMaloobchodSklademRow() As MaloobchodSklademRow
            Return CType(Me.NewRow,MaloobchodSklademRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MaloobchodSklademRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MaloobchodSklademRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MaloobchodSklademRowChanged(Me, New MaloobchodSklademRowChangeEvent(CType(e.Row,MaloobchodSklademRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MaloobchodSklademRowChanging(Me, New MaloobchodSklademRowChangeEvent(CType(e.Row,MaloobchodSklademRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MaloobchodSklademRowDeleted(Me, New MaloobchodSklademRowChangeEvent(CType(e.Row,MaloobchodSklademRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MaloobchodSklademRowDeleting(Me, New MaloobchodSklademRowChangeEvent(CType(e.Row,MaloobchodSklademRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMaloobchodSklademRow(ByVal row As MaloobchodSklademRow)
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
            attribute2.FixedValue = "MaloobchodSklademDataTable"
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
    Partial Public Class MaloobchodSkladem1DataTable
        Inherits Global.System.Data.TypedTableBase(Of MaloobchodSkladem1Row)
        
        Private columnNakupMalBezDPHX As Global.System.Data.DataColumn
        
        Private columnNakupMalDPHX As Global.System.Data.DataColumn
        
        Private columnNakupMalSDPHX As Global.System.Data.DataColumn
        
        Private columnNakupMalBezDPHcX As Global.System.Data.DataColumn
        
        Private columnNakupMalDPHcX As Global.System.Data.DataColumn
        
        Private columnNakupMalSDPHcX As Global.System.Data.DataColumn
        
        Private columnKusuMalX As Global.System.Data.DataColumn
        
        Private columnProdejMalBezDPHX As Global.System.Data.DataColumn
        
        Private columnProdejMalDPHX As Global.System.Data.DataColumn
        
        Private columnProdejMalSPDHX As Global.System.Data.DataColumn
        
        Private columnProdejMalBezDPHcX As Global.System.Data.DataColumn
        
        Private columnProdejMalDPHcX As Global.System.Data.DataColumn
        
        Private columnProdejMalSDPHcX As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MaloobchodSkladem1"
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
        Public ReadOnly Property NakupMalBezDPHXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalBezDPHX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalDPHXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalDPHX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalSDPHXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalSDPHX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalBezDPHcXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalBezDPHcX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalDPHcXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalDPHcX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalSDPHcXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalSDPHcX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KusuMalXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKusuMalX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalBezDPHXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalBezDPHX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalDPHXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalDPHX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalSPDHXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalSPDHX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalBezDPHcXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalBezDPHcX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalDPHcXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalDPHcX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalSDPHcXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalSDPHcX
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MaloobchodSkladem1Row
            Get
                Return CType(Me.Rows(index),MaloobchodSkladem1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodSkladem1RowChanging As MaloobchodSkladem1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodSkladem1RowChanged As MaloobchodSkladem1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodSkladem1RowDeleting As MaloobchodSkladem1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodSkladem1RowDeleted As MaloobchodSkladem1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMaloobchodSkladem1Row(ByVal row As MaloobchodSkladem1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMaloobchodSkladem1Row(ByVal NakupMalBezDPHX As Decimal, ByVal NakupMalDPHX As Decimal, ByVal NakupMalSDPHX As Decimal, ByVal NakupMalBezDPHcX As Decimal, ByVal NakupMalDPHcX As Decimal, ByVal NakupMalSDPHcX As Decimal, ByVal KusuMalX As Decimal, ByVal ProdejMalBezDPHX As Decimal, ByVal ProdejMalDPHX As Decimal, ByVal ProdejMalSPDHX As Decimal, ByVal ProdejMalBezDPHcX As Decimal, ByVal ProdejMalDPHcX As Decimal, ByVal ProdejMalSDPHcX As Decimal) As MaloobchodSkladem1Row
            Dim rowMaloobchodSkladem1Row As MaloobchodSkladem1Row = CType(Me.NewRow,MaloobchodSkladem1Row)
            Dim columnValuesArray() As Object = New Object() {NakupMalBezDPHX, NakupMalDPHX, NakupMalSDPHX, NakupMalBezDPHcX, NakupMalDPHcX, NakupMalSDPHcX, KusuMalX, ProdejMalBezDPHX, ProdejMalDPHX, ProdejMalSPDHX, ProdejMalBezDPHcX, ProdejMalDPHcX, ProdejMalSDPHcX}
            rowMaloobchodSkladem1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowMaloobchodSkladem1Row)
            Return rowMaloobchodSkladem1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MaloobchodSkladem1DataTable = CType(MyBase.Clone,MaloobchodSkladem1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MaloobchodSkladem1DataTable()
        End Function
        
    End Class
    
End Class
