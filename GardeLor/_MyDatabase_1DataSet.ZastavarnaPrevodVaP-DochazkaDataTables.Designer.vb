Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ZastavarnaPrevodVaPDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZastavarnaPrevodVaPRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnID_Zastavarna = New Global.System.Data.DataColumn("ID-Zastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Zastavarna.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Zastavarna")
            Me._columnID_Zastavarna.ExtendedProperties.Add("Generator_UserColumnName", "ID-Zastavarna")
            Me.Columns.Add(Me._columnID_Zastavarna)
            Me.columnDokladZastavarna = New Global.System.Data.DataColumn("DokladZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDokladZastavarna)
            Me.columnDatumZastavyZastavarna = New Global.System.Data.DataColumn("DatumZastavyZastavarna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatumZastavyZastavarna)
            Me.columnDatumVyplaceniZastavarna = New Global.System.Data.DataColumn("DatumVyplaceniZastavarna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatumVyplaceniZastavarna)
            Me.columnDatumZruseniZastavarna = New Global.System.Data.DataColumn("DatumZruseniZastavarna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatumZruseniZastavarna)
            Me.columnDatumPrevedeniZastavarna = New Global.System.Data.DataColumn("DatumPrevedeniZastavarna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatumPrevedeniZastavarna)
            Me.columnPredmetZastavarna = New Global.System.Data.DataColumn("PredmetZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPredmetZastavarna)
            Me.columnKodSkupinyZastavarna = New Global.System.Data.DataColumn("KodSkupinyZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKodSkupinyZastavarna)
            Me.columnSerioveCisloZastavarna = New Global.System.Data.DataColumn("SerioveCisloZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSerioveCisloZastavarna)
            Me.columnPrislusenstviZastavarna = New Global.System.Data.DataColumn("PrislusenstviZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPrislusenstviZastavarna)
            Me.columnPoznamkaZastavarna = New Global.System.Data.DataColumn("PoznamkaZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPoznamkaZastavarna)
            Me.columnPoznamka2Zastavarna = New Global.System.Data.DataColumn("Poznamka2Zastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPoznamka2Zastavarna)
            Me.columnKodAdresareZastavarna = New Global.System.Data.DataColumn("KodAdresareZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKodAdresareZastavarna)
            Me.columnStavZastavarna = New Global.System.Data.DataColumn("StavZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnStavZastavarna)
            Me.columnProdlouzeniZastavarna = New Global.System.Data.DataColumn("ProdlouzeniZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProdlouzeniZastavarna)
            Me.columnGramuZastavarna = New Global.System.Data.DataColumn("GramuZastavarna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGramuZastavarna)
            Me.columnKcZaGramZastavarna = New Global.System.Data.DataColumn("KcZaGramZastavarna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKcZaGramZastavarna)
            Me.columnRyzostZastavarna = New Global.System.Data.DataColumn("RyzostZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRyzostZastavarna)
            Me.columnZastavenoZaZastavarna = New Global.System.Data.DataColumn("ZastavenoZaZastavarna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZastavenoZaZastavarna)
            Me.columnPoplatekZastavarna = New Global.System.Data.DataColumn("PoplatekZastavarna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPoplatekZastavarna)
            Me.columnVracenoZastavarna = New Global.System.Data.DataColumn("VracenoZastavarna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVracenoZastavarna)
            Me.columnProdejZastavarna = New Global.System.Data.DataColumn("ProdejZastavarna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProdejZastavarna)
            Me.columnDnuZastavarna = New Global.System.Data.DataColumn("DnuZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDnuZastavarna)
            Me.columnOstatniZastavarna = New Global.System.Data.DataColumn("OstatniZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOstatniZastavarna)
            Me.columnVIPZastavarna = New Global.System.Data.DataColumn("VIPZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVIPZastavarna)
            Me.columnSmlouvaZastavarna = New Global.System.Data.DataColumn("SmlouvaZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSmlouvaZastavarna)
            Me.columnUctovalZastavrna = New Global.System.Data.DataColumn("UctovalZastavrna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUctovalZastavrna)
            Me.columnPocetKovuZastavarna = New Global.System.Data.DataColumn("PocetKovuZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPocetKovuZastavarna)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_Zastavarna}, true))
            Me._columnID_Zastavarna.AllowDBNull = false
            Me._columnID_Zastavarna.Unique = true
            Me.columnDokladZastavarna.MaxLength = 100
            Me.columnPredmetZastavarna.MaxLength = 100
            Me.columnSerioveCisloZastavarna.MaxLength = 100
            Me.columnPrislusenstviZastavarna.MaxLength = 500
            Me.columnPoznamkaZastavarna.MaxLength = 500
            Me.columnPoznamka2Zastavarna.MaxLength = 500
            Me.columnStavZastavarna.MaxLength = 100
            Me.columnRyzostZastavarna.MaxLength = 100
            Me.columnOstatniZastavarna.MaxLength = 100
            Me.columnVIPZastavarna.MaxLength = 100
            Me.columnSmlouvaZastavarna.MaxLength = 100
            Me.columnUctovalZastavrna.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewZastavarnaPrevodVaPRow() As ZastavarnaPrevodVaPRow
            Return CType(Me.NewRow,ZastavarnaPrevodVaPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZastavarnaPrevodVaPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZastavarnaPrevodVaPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ZastavarnaPrevodVaPRowChangedEvent) Is Nothing) Then
                RaiseEvent ZastavarnaPrevodVaPRowChanged(Me, New ZastavarnaPrevodVaPRowChangeEvent(CType(e.Row,ZastavarnaPrevodVaPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ZastavarnaPrevodVaPRowChangingEvent) Is Nothing) Then
                RaiseEvent ZastavarnaPrevodVaPRowChanging(Me, New ZastavarnaPrevodVaPRowChangeEvent(CType(e.Row,ZastavarnaPrevodVaPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ZastavarnaPrevodVaPRowDeletedEvent) Is Nothing) Then
                RaiseEvent ZastavarnaPrevodVaPRowDeleted(Me, New ZastavarnaPrevodVaPRowChangeEvent(CType(e.Row,ZastavarnaPrevodVaPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ZastavarnaPrevodVaPRowDeletingEvent) Is Nothing) Then
                RaiseEvent ZastavarnaPrevodVaPRowDeleting(Me, New ZastavarnaPrevodVaPRowChangeEvent(CType(e.Row,ZastavarnaPrevodVaPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveZastavarnaPrevodVaPRow(ByVal row As ZastavarnaPrevodVaPRow)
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
            attribute2.FixedValue = "ZastavarnaPrevodVaPDataTable"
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
    Partial Public Class DochazkaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DochazkaRow)
        
        Private _columnID_Dochazky As Global.System.Data.DataColumn
        
        Private columnJmeno As Global.System.Data.DataColumn
        
        Private columnZacatek As Global.System.Data.DataColumn
        
        Private columnKonec As Global.System.Data.DataColumn
        
        Private columnHodin As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Dochazka"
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
        Public ReadOnly Property _ID_DochazkyColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_Dochazky
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JmenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJmeno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZacatekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZacatek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KonecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKonec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HodinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHodin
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DochazkaRow
            Get
                Return CType(Me.Rows(index),DochazkaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DochazkaRowChanging As DochazkaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DochazkaRowChanged As DochazkaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DochazkaRowDeleting As DochazkaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DochazkaRowDeleted As DochazkaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDochazkaRow(ByVal row As DochazkaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDochazkaRow(ByVal Jmeno As String, ByVal Zacatek As Date, ByVal Konec As Date, ByVal Hodin As Decimal) As DochazkaRow
            Dim rowDochazkaRow As DochazkaRow = CType(Me.NewRow,DochazkaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Jmeno, Zacatek, Konec, Hodin}
            rowDochazkaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDochazkaRow)
            Return rowDochazkaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_ID_Dochazky(ByVal _ID_Dochazky As Integer) As DochazkaRow
            Return CType(Me.Rows.Find(New Object() {_ID_Dochazky}),DochazkaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DochazkaDataTable = CType(MyBase.Clone,DochazkaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DochazkaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnID_Dochazky = MyBase.Columns("ID-Dochazky")
            Me.columnJmeno = MyBase.Columns("Jmeno")
            Me.columnZacatek = MyBase.Columns("Zacatek")
            Me.columnKonec = MyBase.Columns("Konec")
            Me.columnHodin = MyBase.Columns("Hodin")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnID_Dochazky = New Global.System.Data.DataColumn("ID-Dochazky", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Dochazky.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Dochazky")
            Me._columnID_Dochazky.ExtendedProperties.Add("Generator_UserColumnName", "ID-Dochazky")
            MyBase.Columns.Add(Me._columnID_Dochazky)
            Me.columnJmeno = New Global.System.Data.DataColumn("Jmeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJmeno)
            Me.columnZacatek = New Global.System.Data.DataColumn("Zacatek", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZacatek)
            Me.columnKonec = New Global.System.Data.DataColumn("Konec", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonec)
            Me.columnHodin = New Global.System.Data.DataColumn("Hodin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHodin)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_Dochazky}, true))
            Me._columnID_Dochazky.AutoIncrement = true
            Me._columnID_Dochazky.AutoIncrementSeed = 1
            Me._columnID_Dochazky.AllowDBNull = false
            Me._columnID_Dochazky.ReadOnly = true
            Me._columnID_Dochazky.Unique = true
            Me.columnJmeno.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDochazkaRow() As DochazkaRow
            Return CType(Me.NewRow,DochazkaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DochazkaRow(builder)
        End Function
        
    End Class
    
End Class
