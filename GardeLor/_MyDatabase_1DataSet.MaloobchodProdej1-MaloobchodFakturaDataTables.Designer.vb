Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaloobchodProdej1DataTable
        Inherits Global.System.Data.TypedTableBase(Of MaloobchodProdej1Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodProdej1RowChanged As MaloobchodProdej1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodProdej1RowDeleting As MaloobchodProdej1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodProdej1RowDeleted As MaloobchodProdej1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMaloobchodProdej1Row(ByVal row As MaloobchodProdej1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMaloobchodProdej1Row(ByVal NakupMalBezDPHX As Decimal, ByVal NakupMalDPHX As Decimal, ByVal NakupMalSDPHX As Decimal, ByVal NakupMalBezDPHcX As Decimal, ByVal NakupMalDPHcX As Decimal, ByVal NakupMalSDPHcX As Decimal, ByVal KusuMalX As Decimal, ByVal ProdejMalBezDPHX As Decimal, ByVal ProdejMalDPHX As Decimal, ByVal ProdejMalSPDHX As Decimal, ByVal ProdejMalBezDPHcX As Decimal, ByVal ProdejMalDPHcX As Decimal, ByVal ProdejMalSDPHcX As Decimal) As MaloobchodProdej1Row
            Dim rowMaloobchodProdej1Row As MaloobchodProdej1Row = CType(Me.NewRow,MaloobchodProdej1Row)
            Dim columnValuesArray() As Object = New Object() {NakupMalBezDPHX, NakupMalDPHX, NakupMalSDPHX, NakupMalBezDPHcX, NakupMalDPHcX, NakupMalSDPHcX, KusuMalX, ProdejMalBezDPHX, ProdejMalDPHX, ProdejMalSPDHX, ProdejMalBezDPHcX, ProdejMalDPHcX, ProdejMalSDPHcX}
            rowMaloobchodProdej1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowMaloobchodProdej1Row)
            Return rowMaloobchodProdej1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MaloobchodProdej1DataTable = CType(MyBase.Clone,MaloobchodProdej1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MaloobchodProdej1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNakupMalBezDPHX = MyBase.Columns("NakupMalBezDPHX")
            Me.columnNakupMalDPHX = MyBase.Columns("NakupMalDPHX")
            Me.columnNakupMalSDPHX = MyBase.Columns("NakupMalSDPHX")
            Me.columnNakupMalBezDPHcX = MyBase.Columns("NakupMalBezDPHcX")
            Me.columnNakupMalDPHcX = MyBase.Columns("NakupMalDPHcX")
            Me.columnNakupMalSDPHcX = MyBase.Columns("NakupMalSDPHcX")
            Me.columnKusuMalX = MyBase.Columns("KusuMalX")
            Me.columnProdejMalBezDPHX = MyBase.Columns("ProdejMalBezDPHX")
            Me.columnProdejMalDPHX = MyBase.Columns("ProdejMalDPHX")
            Me.columnProdejMalSPDHX = MyBase.Columns("ProdejMalSPDHX")
            Me.columnProdejMalBezDPHcX = MyBase.Columns("ProdejMalBezDPHcX")
            Me.columnProdejMalDPHcX = MyBase.Columns("ProdejMalDPHcX")
            Me.columnProdejMalSDPHcX = MyBase.Columns("ProdejMalSDPHcX")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNakupMalBezDPHX = New Global.System.Data.DataColumn("NakupMalBezDPHX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalBezDPHX)
            Me.columnNakupMalDPHX = New Global.System.Data.DataColumn("NakupMalDPHX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalDPHX)
            Me.columnNakupMalSDPHX = New Global.System.Data.DataColumn("NakupMalSDPHX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalSDPHX)
            Me.columnNakupMalBezDPHcX = New Global.System.Data.DataColumn("NakupMalBezDPHcX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalBezDPHcX)
            Me.columnNakupMalDPHcX = New Global.System.Data.DataColumn("NakupMalDPHcX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalDPHcX)
            Me.columnNakupMalSDPHcX = New Global.System.Data.DataColumn("NakupMalSDPHcX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalSDPHcX)
            Me.columnKusuMalX = New Global.System.Data.DataColumn("KusuMalX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKusuMalX)
            Me.columnProdejMalBezDPHX = New Global.System.Data.DataColumn("ProdejMalBezDPHX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalBezDPHX)
            Me.columnProdejMalDPHX = New Global.System.Data.DataColumn("ProdejMalDPHX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalDPHX)
            Me.columnProdejMalSPDHX = New Global.System.Data.DataColumn("ProdejMalSPDHX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalSPDHX)
            Me.columnProdejMalBezDPHcX = New Global.System.Data.DataColumn("ProdejMalBezDPHcX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalBezDPHcX)
            Me.columnProdejMalDPHcX = New Global.System.Data.DataColumn("ProdejMalDPHcX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalDPHcX)
            Me.columnProdejMalSDPHcX = New Global.System.Data.DataColumn("ProdejMalSDPHcX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalSDPHcX)
            Me.columnNakupMalBezDPHX.ReadOnly = true
            Me.columnNakupMalDPHX.ReadOnly = true
            Me.columnNakupMalSDPHX.ReadOnly = true
            Me.columnNakupMalBezDPHcX.ReadOnly = true
            Me.columnNakupMalDPHcX.ReadOnly = true
            Me.columnNakupMalSDPHcX.ReadOnly = true
            Me.columnKusuMalX.ReadOnly = true
            Me.columnProdejMalBezDPHX.ReadOnly = true
            Me.columnProdejMalDPHX.ReadOnly = true
            Me.columnProdejMalSPDHX.ReadOnly = true
            Me.columnProdejMalBezDPHcX.ReadOnly = true
            Me.columnProdejMalDPHcX.ReadOnly = true
            Me.columnProdejMalSDPHcX.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMaloobchodProdej1Row() As MaloobchodProdej1Row
            Return CType(Me.NewRow,MaloobchodProdej1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MaloobchodProdej1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MaloobchodProdej1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MaloobchodProdej1RowChanged(Me, New MaloobchodProdej1RowChangeEvent(CType(e.Row,MaloobchodProdej1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MaloobchodProdej1RowChanging(Me, New MaloobchodProdej1RowChangeEvent(CType(e.Row,MaloobchodProdej1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MaloobchodProdej1RowDeleted(Me, New MaloobchodProdej1RowChangeEvent(CType(e.Row,MaloobchodProdej1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MaloobchodProdej1RowDeleting(Me, New MaloobchodProdej1RowChangeEvent(CType(e.Row,MaloobchodProdej1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMaloobchodProdej1Row(ByVal row As MaloobchodProdej1Row)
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
            attribute2.FixedValue = "MaloobchodProdej1DataTable"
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
    Partial Public Class MaloobchodFakturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaloobchodFakturaRow)
        
        Private _columnID_Mal As Global.System.Data.DataColumn
        
        Private columnDatumNakupuMal As Global.System.Data.DataColumn
        
        Private columnPredmetMal As Global.System.Data.DataColumn
        
        Private columnPoznamkaMal As Global.System.Data.DataColumn
        
        Private columnPoznamka2Mal As Global.System.Data.DataColumn
        
        Private columnStavMal As Global.System.Data.DataColumn
        
        Private columnKodSkupinyMal As Global.System.Data.DataColumn
        
        Private columnKodDodavateleMal As Global.System.Data.DataColumn
        
        Private columnDatumProdejeMal As Global.System.Data.DataColumn
        
        Private columnDatumZruseniMal As Global.System.Data.DataColumn
        
        Private columnFaCisloMal As Global.System.Data.DataColumn
        
        Private columnUctovalMal As Global.System.Data.DataColumn
        
        Private columnDokladMal As Global.System.Data.DataColumn
        
        Private columnNakupMalBezDPH As Global.System.Data.DataColumn
        
        Private columnNakupMalDPH As Global.System.Data.DataColumn
        
        Private columnNakupMalSDPH As Global.System.Data.DataColumn
        
        Private columnNakupMalBezDPHc As Global.System.Data.DataColumn
        
        Private columnNakupMalDPHc As Global.System.Data.DataColumn
        
        Private columnNakupMalSDPHc As Global.System.Data.DataColumn
        
        Private columnKusuMal As Global.System.Data.DataColumn
        
        Private columnProdejMalBezDPH As Global.System.Data.DataColumn
        
        Private columnProdejMalDPH As Global.System.Data.DataColumn
        
        Private columnProdejMalSPDH As Global.System.Data.DataColumn
        
        Private columnProdejMalBezDPHc As Global.System.Data.DataColumn
        
        Private columnProdejMalDPHc As Global.System.Data.DataColumn
        
        Private columnProdejMalSDPHc As Global.System.Data.DataColumn
        
        Private columnEanMal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MaloobchodFaktura"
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
        Public ReadOnly Property _ID_MalColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_Mal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumNakupuMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumNakupuMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PredmetMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPredmetMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PoznamkaMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamkaMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Poznamka2MalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamka2Mal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StavMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStavMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodSkupinyMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodSkupinyMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodDodavateleMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodDodavateleMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumProdejeMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumProdejeMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumZruseniMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumZruseniMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaCisloMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaCisloMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UctovalMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUctovalMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DokladMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDokladMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalBezDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalBezDPH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalDPH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalSDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalSDPH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalBezDPHcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalBezDPHc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalDPHcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalDPHc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalSDPHcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalSDPHc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KusuMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKusuMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalBezDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalBezDPH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalDPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalDPH
            End Get
        End Property
        
    End Class
    
End Class
