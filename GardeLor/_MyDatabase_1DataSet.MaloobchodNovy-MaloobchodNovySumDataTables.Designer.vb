Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaloobchodNovyDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaloobchodNovyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MaloobchodNovyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MaloobchodNovyRowChanged(Me, New MaloobchodNovyRowChangeEvent(CType(e.Row,MaloobchodNovyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MaloobchodNovyRowChanging(Me, New MaloobchodNovyRowChangeEvent(CType(e.Row,MaloobchodNovyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MaloobchodNovyRowDeleted(Me, New MaloobchodNovyRowChangeEvent(CType(e.Row,MaloobchodNovyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MaloobchodNovyRowDeleting(Me, New MaloobchodNovyRowChangeEvent(CType(e.Row,MaloobchodNovyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMaloobchodNovyRow(ByVal row As MaloobchodNovyRow)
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
            attribute2.FixedValue = "MaloobchodNovyDataTable"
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
    Partial Public Class MaloobchodNovySumDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaloobchodNovySumRow)
        
        Private columnNakupMalBezDPH1 As Global.System.Data.DataColumn
        
        Private columnNakupMalDPH2 As Global.System.Data.DataColumn
        
        Private columnNakupMalSDPH3 As Global.System.Data.DataColumn
        
        Private columnNakupMalBezDPHc4 As Global.System.Data.DataColumn
        
        Private columnNakupMalDPHc5 As Global.System.Data.DataColumn
        
        Private columnNakupMalSDPHc6 As Global.System.Data.DataColumn
        
        Private columnKusuMal7 As Global.System.Data.DataColumn
        
        Private columnProdejMalBezDPH8 As Global.System.Data.DataColumn
        
        Private columnProdejMalDPH9 As Global.System.Data.DataColumn
        
        Private columnProdejMalSPDH10 As Global.System.Data.DataColumn
        
        Private columnProdejMalBezDPHc11 As Global.System.Data.DataColumn
        
        Private columnProdejMalDPHc12 As Global.System.Data.DataColumn
        
        Private columnProdejMalSDPHc13 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MaloobchodNovySum"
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
        Public ReadOnly Property NakupMalBezDPH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalBezDPH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalDPH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalDPH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalSDPH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalSDPH3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalBezDPHc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalBezDPHc4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalDPHc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalDPHc5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NakupMalSDPHc6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNakupMalSDPHc6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KusuMal7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKusuMal7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalBezDPH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalBezDPH8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalDPH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalDPH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalSPDH10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalSPDH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalBezDPHc11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalBezDPHc11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalDPHc12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalDPHc12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalSDPHc13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalSDPHc13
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MaloobchodNovySumRow
            Get
                Return CType(Me.Rows(index),MaloobchodNovySumRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodNovySumRowChanging As MaloobchodNovySumRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodNovySumRowChanged As MaloobchodNovySumRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodNovySumRowDeleting As MaloobchodNovySumRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodNovySumRowDeleted As MaloobchodNovySumRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMaloobchodNovySumRow(ByVal row As MaloobchodNovySumRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMaloobchodNovySumRow(
                    ByVal NakupMalBezDPH1 As Decimal,
                    ByVal NakupMalDPH2 As Decimal,
                    ByVal NakupMalSDPH3 As Decimal,
                    ByVal NakupMalBezDPHc4 As Decimal,
                    ByVal NakupMalDPHc5 As Decimal,
                    ByVal NakupMalSDPHc6 As Decimal,
                    ByVal KusuMal7 As Decimal,
                    ByVal ProdejMalBezDPH8 As Decimal,
                    ByVal ProdejMalDPH9 As Decimal,
                    ByVal ProdejMalSPDH10 As Decimal,
                    ByVal ProdejMalBezDPHc11 As Decimal,
                    ByVal ProdejMalDPHc12 As Decimal,
                    ByVal ProdejMalSDPHc13 As Decimal) As MaloobchodNovySumRow
            Dim rowMaloobchodNovySumRow As MaloobchodNovySumRow = CType(Me.NewRow,MaloobchodNovySumRow)
            Dim columnValuesArray() As Object = New Object() {NakupMalBezDPH1, NakupMalDPH2, NakupMalSDPH3, NakupMalBezDPHc4, NakupMalDPHc5, NakupMalSDPHc6, KusuMal7, ProdejMalBezDPH8, ProdejMalDPH9, ProdejMalSPDH10, ProdejMalBezDPHc11, ProdejMalDPHc12, ProdejMalSDPHc13}
            rowMaloobchodNovySumRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMaloobchodNovySumRow)
            Return rowMaloobchodNovySumRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MaloobchodNovySumDataTable = CType(MyBase.Clone,MaloobchodNovySumDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MaloobchodNovySumDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNakupMalBezDPH1 = MyBase.Columns("NakupMalBezDPH1")
            Me.columnNakupMalDPH2 = MyBase.Columns("NakupMalDPH2")
            Me.columnNakupMalSDPH3 = MyBase.Columns("NakupMalSDPH3")
            Me.columnNakupMalBezDPHc4 = MyBase.Columns("NakupMalBezDPHc4")
            Me.columnNakupMalDPHc5 = MyBase.Columns("NakupMalDPHc5")
            Me.columnNakupMalSDPHc6 = MyBase.Columns("NakupMalSDPHc6")
            Me.columnKusuMal7 = MyBase.Columns("KusuMal7")
            Me.columnProdejMalBezDPH8 = MyBase.Columns("ProdejMalBezDPH8")
            Me.columnProdejMalDPH9 = MyBase.Columns("ProdejMalDPH9")
            Me.columnProdejMalSPDH10 = MyBase.Columns("ProdejMalSPDH10")
            Me.columnProdejMalBezDPHc11 = MyBase.Columns("ProdejMalBezDPHc11")
            Me.columnProdejMalDPHc12 = MyBase.Columns("ProdejMalDPHc12")
            Me.columnProdejMalSDPHc13 = MyBase.Columns("ProdejMalSDPHc13")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNakupMalBezDPH1 = New Global.System.Data.DataColumn("NakupMalBezDPH1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalBezDPH1)
            Me.columnNakupMalDPH2 = New Global.System.Data.DataColumn("NakupMalDPH2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalDPH2)
            Me.columnNakupMalSDPH3 = New Global.System.Data.DataColumn("NakupMalSDPH3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalSDPH3)
            Me.columnNakupMalBezDPHc4 = New Global.System.Data.DataColumn("NakupMalBezDPHc4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalBezDPHc4)
            Me.columnNakupMalDPHc5 = New Global.System.Data.DataColumn("NakupMalDPHc5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalDPHc5)
            Me.columnNakupMalSDPHc6 = New Global.System.Data.DataColumn("NakupMalSDPHc6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupMalSDPHc6)
            Me.columnKusuMal7 = New Global.System.Data.DataColumn("KusuMal7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKusuMal7)
            Me.columnProdejMalBezDPH8 = New Global.System.Data.DataColumn("ProdejMalBezDPH8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalBezDPH8)
            Me.columnProdejMalDPH9 = New Global.System.Data.DataColumn("ProdejMalDPH9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalDPH9)
            Me.columnProdejMalSPDH10 = New Global.System.Data.DataColumn("ProdejMalSPDH10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalSPDH10)
            Me.columnProdejMalBezDPHc11 = New Global.System.Data.DataColumn("ProdejMalBezDPHc11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalBezDPHc11)
            Me.columnProdejMalDPHc12 = New Global.System.Data.DataColumn("ProdejMalDPHc12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalDPHc12)
            Me.columnProdejMalSDPHc13 = New Global.System.Data.DataColumn("ProdejMalSDPHc13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalSDPHc13)
            Me.columnNakupMalBezDPH1.ReadOnly = true
            Me.columnNakupMalDPH2.ReadOnly = true
            Me.columnNakupMalSDPH3.ReadOnly = true
            Me.columnNakupMalBezDPHc4.ReadOnly = true
            Me.columnNakupMalDPHc5.ReadOnly = true
            Me.columnNakupMalSDPHc6.ReadOnly = true
            Me.columnKusuMal7.ReadOnly = true
            Me.columnProdejMalBezDPH8.ReadOnly = true
            Me.columnProdejMalDPH9.ReadOnly = true
            Me.columnProdejMalSPDH10.ReadOnly = true
            Me.columnProdejMalBezDPHc11.ReadOnly = true
            Me.columnProdejMalDPHc12.ReadOnly = true
            Me.columnProdejMalSDPHc13.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMaloobchodNovySumRow() As MaloobchodNovySumRow
            Return CType(Me.NewRow,MaloobchodNovySumRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MaloobchodNovySumRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MaloobchodNovySumRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MaloobchodNovySumRowChanged(Me, New MaloobchodNovySumRowChangeEvent(CType(e.Row,MaloobchodNovySumRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MaloobchodNovySumRowChanging(Me, New MaloobchodNovySumRowChangeEvent(CType(e.Row,MaloobchodNovySumRow), e.Action))
        End Sub
        
    End Class
    
End Class
