Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KomiseDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of KomiseDetailRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKodSkupinyKomise = MyBase.Columns("KodSkupinyKomise")
            Me.columnKodAdresareKomise = MyBase.Columns("KodAdresareKomise")
            Me.columnPredmetKomise = MyBase.Columns("PredmetKomise")
            Me.columnPoznamkaKomise = MyBase.Columns("PoznamkaKomise")
            Me.columnPoznamka2Komise = MyBase.Columns("Poznamka2Komise")
            Me.columnPrislusenstviKomise = MyBase.Columns("PrislusenstviKomise")
            Me.columnSerioveCisloKomise = MyBase.Columns("SerioveCisloKomise")
            Me.columnNakupKomise = MyBase.Columns("NakupKomise")
            Me.columnRabatKomise = MyBase.Columns("RabatKomise")
            Me.columnProdejKomise = MyBase.Columns("ProdejKomise")
            Me.columnDoporucenyKomise = MyBase.Columns("DoporucenyKomise")
            Me.columnGramuKomise = MyBase.Columns("GramuKomise")
            Me.columnKcZaGramKomise = MyBase.Columns("KcZaGramKomise")
            Me.columnRyzostKomise = MyBase.Columns("RyzostKomise")
            Me.columnPocetKovuKomise = MyBase.Columns("PocetKovuKomise")
            Me.columnSkupiny = MyBase.Columns("Skupiny")
            Me.columnRCAdresar = MyBase.Columns("RCAdresar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKodSkupinyKomise = New Global.System.Data.DataColumn("KodSkupinyKomise", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodSkupinyKomise)
            Me.columnKodAdresareKomise = New Global.System.Data.DataColumn("KodAdresareKomise", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodAdresareKomise)
            Me.columnPredmetKomise = New Global.System.Data.DataColumn("PredmetKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredmetKomise)
            Me.columnPoznamkaKomise = New Global.System.Data.DataColumn("PoznamkaKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamkaKomise)
            Me.columnPoznamka2Komise = New Global.System.Data.DataColumn("Poznamka2Komise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamka2Komise)
            Me.columnPrislusenstviKomise = New Global.System.Data.DataColumn("PrislusenstviKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrislusenstviKomise)
            Me.columnSerioveCisloKomise = New Global.System.Data.DataColumn("SerioveCisloKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerioveCisloKomise)
            Me.columnNakupKomise = New Global.System.Data.DataColumn("NakupKomise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNakupKomise)
            Me.columnRabatKomise = New Global.System.Data.DataColumn("RabatKomise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRabatKomise)
            Me.columnProdejKomise = New Global.System.Data.DataColumn("ProdejKomise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejKomise)
            Me.columnDoporucenyKomise = New Global.System.Data.DataColumn("DoporucenyKomise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoporucenyKomise)
            Me.columnGramuKomise = New Global.System.Data.DataColumn("GramuKomise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGramuKomise)
            Me.columnKcZaGramKomise = New Global.System.Data.DataColumn("KcZaGramKomise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcZaGramKomise)
            Me.columnRyzostKomise = New Global.System.Data.DataColumn("RyzostKomise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRyzostKomise)
            Me.columnPocetKovuKomise = New Global.System.Data.DataColumn("PocetKovuKomise", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetKovuKomise)
            Me.columnSkupiny = New Global.System.Data.DataColumn("Skupiny", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkupiny)
            Me.columnRCAdresar = New Global.System.Data.DataColumn("RCAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCAdresar)
            Me.columnKodSkupinyKomise.ReadOnly = true
            Me.columnKodAdresareKomise.ReadOnly = true
            Me.columnPredmetKomise.ReadOnly = true
            Me.columnPredmetKomise.MaxLength = 100
            Me.columnPoznamkaKomise.ReadOnly = true
            Me.columnPoznamkaKomise.MaxLength = 500
            Me.columnPoznamka2Komise.ReadOnly = true
            Me.columnPoznamka2Komise.MaxLength = 500
            Me.columnPrislusenstviKomise.ReadOnly = true
            Me.columnPrislusenstviKomise.MaxLength = 500
            Me.columnSerioveCisloKomise.ReadOnly = true
            Me.columnSerioveCisloKomise.MaxLength = 100
            Me.columnNakupKomise.ReadOnly = true
            Me.columnRabatKomise.ReadOnly = true
            Me.columnProdejKomise.ReadOnly = true
            Me.columnDoporucenyKomise.ReadOnly = true
            Me.columnGramuKomise.ReadOnly = true
            Me.columnKcZaGramKomise.ReadOnly = true
            Me.columnRyzostKomise.ReadOnly = true
            Me.columnRyzostKomise.MaxLength = 100
            Me.columnPocetKovuKomise.ReadOnly = true
            Me.columnSkupiny.ReadOnly = true
            Me.columnSkupiny.MaxLength = 100
            Me.columnRCAdresar.ReadOnly = true
            Me.columnRCAdresar.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewKomiseDetailRow() As KomiseDetailRow
            Return CType(Me.NewRow,KomiseDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KomiseDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KomiseDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent KomiseDetailRowChanged(Me, New KomiseDetailRowChangeEvent(CType(e.Row,KomiseDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent KomiseDetailRowChanging(Me, New KomiseDetailRowChangeEvent(CType(e.Row,KomiseDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent KomiseDetailRowDeleted(Me, New KomiseDetailRowChangeEvent(CType(e.Row,KomiseDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent KomiseDetailRowDeleting(Me, New KomiseDetailRowChangeEvent(CType(e.Row,KomiseDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveKomiseDetailRow(ByVal row As KomiseDetailRow)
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
            attribute2.FixedValue = "KomiseDetailDataTable"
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
    Partial Public Class MaloobchodDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaloobchodRow)
        
        Private columnPredmetMal As Global.System.Data.DataColumn
        
        Private columnStavMal As Global.System.Data.DataColumn
        
        Private columnKusuMal1 As Global.System.Data.DataColumn
        
        Private columnProdejMalSPDH As Global.System.Data.DataColumn
        
        Private columnNazev As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Maloobchod"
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
        Public ReadOnly Property PredmetMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPredmetMal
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
        Public ReadOnly Property KusuMal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKusuMal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalSPDHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalSPDH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NazevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazev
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MaloobchodRow
            Get
                Return CType(Me.Rows(index),MaloobchodRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodRowChanging As MaloobchodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodRowChanged As MaloobchodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodRowDeleting As MaloobchodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MaloobchodRowDeleted As MaloobchodRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMaloobchodRow(ByVal row As MaloobchodRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMaloobchodRow(ByVal PredmetMal As String, ByVal StavMal As String, ByVal KusuMal1 As Decimal, ByVal ProdejMalSPDH As Decimal, ByVal Nazev As String) As MaloobchodRow
            Dim rowMaloobchodRow As MaloobchodRow = CType(Me.NewRow,MaloobchodRow)
            Dim columnValuesArray() As Object = New Object() {PredmetMal, StavMal, KusuMal1, ProdejMalSPDH, Nazev}
            rowMaloobchodRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMaloobchodRow)
            Return rowMaloobchodRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MaloobchodDataTable = CType(MyBase.Clone,MaloobchodDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MaloobchodDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPredmetMal = MyBase.Columns("PredmetMal")
            Me.columnStavMal = MyBase.Columns("StavMal")
            Me.columnKusuMal1 = MyBase.Columns("KusuMal1")
            Me.columnProdejMalSPDH = MyBase.Columns("ProdejMalSPDH")
            Me.columnNazev = MyBase.Columns("Nazev")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPredmetMal = New Global.System.Data.DataColumn("PredmetMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredmetMal)
            Me.columnStavMal = New Global.System.Data.DataColumn("StavMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavMal)
            Me.columnKusuMal1 = New Global.System.Data.DataColumn("KusuMal1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKusuMal1)
            Me.columnProdejMalSPDH = New Global.System.Data.DataColumn("ProdejMalSPDH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejMalSPDH)
            Me.columnNazev = New Global.System.Data.DataColumn("Nazev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazev)
            Me.columnPredmetMal.ReadOnly = true
            Me.columnPredmetMal.MaxLength = 200
            Me.columnStavMal.ReadOnly = true
            Me.columnStavMal.MaxLength = 100
            Me.columnKusuMal1.ReadOnly = true
            Me.columnProdejMalSPDH.ReadOnly = true
            Me.columnNazev.ReadOnly = true
            Me.columnNazev.MaxLength = 100
            Me.CaseSensitive = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMaloobchodRow() As MaloobchodRow
            Return CType(Me.NewRow,MaloobchodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MaloobchodRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MaloobchodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MaloobchodRowChanged(Me, New MaloobchodRowChangeEvent(CType(e.Row,MaloobchodRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MaloobchodRowChanging(Me, New MaloobchodRowChangeEvent(CType(e.Row,MaloobchodRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MaloobchodRowDeleted(Me, New MaloobchodRowChangeEvent(CType(e.Row,MaloobchodRow), e.Action))
        End Sub
        
    End Class
    
End Class
