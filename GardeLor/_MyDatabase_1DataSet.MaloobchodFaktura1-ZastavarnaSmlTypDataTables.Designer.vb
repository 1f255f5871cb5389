Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaloobchodFaktura1DataTable
        Inherits Global.System.Data.TypedTableBase(Of MaloobchodFaktura1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalBezDPH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalBezDPH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalDPH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalDPH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalSDPH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalSDPH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalBezDPHc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalBezDPHc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalDPHc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalDPHc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalSDPHc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalSDPHc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KusuMal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKusuMal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalBezDPH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalBezDPH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalDPH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalDPH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalSPDH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalSPDH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalBezDPHc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalBezDPHc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalDPHc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalDPHc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalSDPHc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalSDPHc1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MaloobchodFaktura1Row
            Get
                Return CType(Me.Rows(index),MaloobchodFaktura1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodFaktura1RowChanging As MaloobchodFaktura1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodFaktura1RowChanged As MaloobchodFaktura1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodFaktura1RowDeleting As MaloobchodFaktura1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodFaktura1RowDeleted As MaloobchodFaktura1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMaloobchodFaktura1Row(ByVal row As MaloobchodFaktura1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMaloobchodFaktura1Row( _
                    ByVal NakupMalBezDPH1 As Decimal,  _
                    ByVal NakupMalDPH1 As Decimal,  _
                    ByVal NakupMalSDPH1 As Decimal,  _
                    ByVal NakupMalBezDPHc1 As Decimal,  _
                    ByVal NakupMalDPHc1 As Decimal,  _
                    ByVal NakupMalSDPHc1 As Decimal,  _
                    ByVal KusuMal1 As Decimal,  _
                    ByVal ProdejMalBezDPH1 As Decimal,  _
                    ByVal ProdejMalDPH1 As Decimal,  _
                    ByVal ProdejMalSPDH1 As Decimal,  _
                    ByVal ProdejMalBezDPHc1 As Decimal,  _
                    ByVal ProdejMalDPHc1 As Decimal,  _
                    ByVal ProdejMalSDPHc1 As Decimal) As MaloobchodFaktura1Row
            Dim rowMaloobchodFaktura1Row As MaloobchodFaktura1Row = CType(Me.NewRow,MaloobchodFaktura1Row)
            Dim columnValuesArray() As Object = New Object() {NakupMalBezDPH1, NakupMalDPH1, NakupMalSDPH1, NakupMalBezDPHc1, NakupMalDPHc1, NakupMalSDPHc1, KusuMal1, ProdejMalBezDPH1, ProdejMalDPH1, ProdejMalSPDH1, ProdejMalBezDPHc1, ProdejMalDPHc1, ProdejMalSDPHc1}
            rowMaloobchodFaktura1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowMaloobchodFaktura1Row)
            Return rowMaloobchodFaktura1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MaloobchodFaktura1DataTable = CType(MyBase.Clone,MaloobchodFaktura1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MaloobchodFaktura1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNakupMalBezDPH1 = MyBase.Columns("NakupMalBezDPH1")
            Me.columnNakupMalDPH1 = MyBase.Columns("NakupMalDPH1")
            Me.columnNakupMalSDPH1 = MyBase.Columns("NakupMalSDPH1")
            Me.columnNakupMalBezDPHc1 = MyBase.Columns("NakupMalBezDPHc1")
            Me.columnNakupMalDPHc1 = MyBase.Columns("NakupMalDPHc1")
            Me.columnNakupMalSDPHc1 = MyBase.Columns("NakupMalSDPHc1")
            Me.columnKusuMal1 = MyBase.Columns("KusuMal1")
            Me.columnProdejMalBezDPH1 = MyBase.Columns("ProdejMalBezDPH1")
            Me.columnProdejMalDPH1 = MyBase.Columns("ProdejMalDPH1")
            Me.columnProdejMalSPDH1 = MyBase.Columns("ProdejMalSPDH1")
            Me.columnProdejMalBezDPHc1 = MyBase.Columns("ProdejMalBezDPHc1")
            Me.columnProdejMalDPHc1 = MyBase.Columns("ProdejMalDPHc1")
            Me.columnProdejMalSDPHc1 = MyBase.Columns("ProdejMalSDPHc1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNakupMalBezDPH1 = New Global.System.Data.DataColumn("NakupMalBezDPH1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalBezDPH1)
            Me.columnNakupMalDPH1 = New Global.System.Data.DataColumn("NakupMalDPH1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalDPH1)
            Me.columnNakupMalSDPH1 = New Global.System.Data.DataColumn("NakupMalSDPH1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalSDPH1)
            Me.columnNakupMalBezDPHc1 = New Global.System.Data.DataColumn("NakupMalBezDPHc1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalBezDPHc1)
            Me.columnNakupMalDPHc1 = New Global.System.Data.DataColumn("NakupMalDPHc1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalDPHc1)
            Me.columnNakupMalSDPHc1 = New Global.System.Data.DataColumn("NakupMalSDPHc1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalSDPHc1)
            Me.columnKusuMal1 = New Global.System.Data.DataColumn("KusuMal1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKusuMal1)
            Me.columnProdejMalBezDPH1 = New Global.System.Data.DataColumn("ProdejMalBezDPH1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalBezDPH1)
            Me.columnProdejMalDPH1 = New Global.System.Data.DataColumn("ProdejMalDPH1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalDPH1)
            Me.columnProdejMalSPDH1 = New Global.System.Data.DataColumn("ProdejMalSPDH1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalSPDH1)
            Me.columnProdejMalBezDPHc1 = New Global.System.Data.DataColumn("ProdejMalBezDPHc1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalBezDPHc1)
            Me.columnProdejMalDPHc1 = New Global.System.Data.DataColumn("ProdejMalDPHc1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalDPHc1)
            Me.columnProdejMalSDPHc1 = New Global.System.Data.DataColumn("ProdejMalSDPHc1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalSDPHc1)
            Me.columnNakupMalBezDPH1.ReadOnly = true
            Me.columnNakupMalDPH1.ReadOnly = true
            Me.columnNakupMalSDPH1.ReadOnly = true
            Me.columnNakupMalBezDPHc1.ReadOnly = true
            Me.columnNakupMalDPHc1.ReadOnly = true
            Me.columnNakupMalSDPHc1.ReadOnly = true
            Me.columnKusuMal1.ReadOnly = true
            Me.columnProdejMalBezDPH1.ReadOnly = true
            Me.columnProdejMalDPH1.ReadOnly = true
            Me.columnProdejMalSPDH1.ReadOnly = true
            Me.columnProdejMalBezDPHc1.ReadOnly = true
            Me.columnProdejMalDPHc1.ReadOnly = true
            Me.columnProdejMalSDPHc1.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMaloobchodFaktura1Row() As MaloobchodFaktura1Row
            Return CType(Me.NewRow,MaloobchodFaktura1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MaloobchodFaktura1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MaloobchodFaktura1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MaloobchodFaktura1RowChanged(Me, New MaloobchodFaktura1RowChangeEvent(CType(e.Row,MaloobchodFaktura1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MaloobchodFaktura1RowChanging(Me, New MaloobchodFaktura1RowChangeEvent(CType(e.Row,MaloobchodFaktura1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MaloobchodFaktura1RowDeleted(Me, New MaloobchodFaktura1RowChangeEvent(CType(e.Row,MaloobchodFaktura1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MaloobchodFaktura1RowDeleting(Me, New MaloobchodFaktura1RowChangeEvent(CType(e.Row,MaloobchodFaktura1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMaloobchodFaktura1Row(ByVal row As MaloobchodFaktura1Row)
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
            attribute2.FixedValue = "MaloobchodFaktura1DataTable"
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
    Partial Public Class ZastavarnaSmlTypDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZastavarnaSmlTypRow)
        
        Private _columnID_SmlTyp As Global.System.Data.DataColumn
        
        Private columnSmlTyp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ZastavarnaSmlTyp"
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
        Public ReadOnly Property _ID_SmlTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_SmlTyp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SmlTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmlTyp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ZastavarnaSmlTypRow
            Get
                Return CType(Me.Rows(index),ZastavarnaSmlTypRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZastavarnaSmlTypRowChanging As ZastavarnaSmlTypRowChangeEventHandler
        
    End Class
    
End Class
