Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Zastavarna2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Zastavarna2Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Zastavarna2RowChanging As Zastavarna2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Zastavarna2RowChanged As Zastavarna2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Zastavarna2RowDeleting As Zastavarna2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Zastavarna2RowDeleted As Zastavarna2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddZastavarna2Row(ByVal row As Zastavarna2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddZastavarna2Row( _
                    ByVal _ID_Zastavarna As Integer,  _
                    ByVal DokladZastavarna As Integer,  _
                    ByVal DatumZastavyZastavarna As Date,  _
                    ByVal DatumVyplaceniZastavarna As Date,  _
                    ByVal DatumZruseniZastavarna As Date,  _
                    ByVal DatumPrevedeniZastavarna As Date,  _
                    ByVal PredmetZastavarna As String,  _
                    ByVal KodSkupinyZastavarna As Integer,  _
                    ByVal SerioveCisloZastavarna As String,  _
                    ByVal PrislusenstviZastavarna As String,  _
                    ByVal PoznamkaZastavarna As String,  _
                    ByVal Poznamka2Zastavarna As String,  _
                    ByVal KodAdresareZastavarna As Integer,  _
                    ByVal StavZastavarna As String,  _
                    ByVal ProdlouzeniZastavarna As Integer,  _
                    ByVal GramuZastavarna As Decimal,  _
                    ByVal KcZaGramZastavarna As Decimal,  _
                    ByVal RyzostZastavarna As String,  _
                    ByVal ZastavenoZaZastavarna As Decimal,  _
                    ByVal PoplatekZastavarna As Decimal,  _
                    ByVal VracenoZastavarna As Decimal,  _
                    ByVal ProdejZastavarna As Decimal,  _
                    ByVal DnuZastavarna As Integer,  _
                    ByVal OstatniZastavarna As String,  _
                    ByVal VIPZastavarna As String,  _
                    ByVal SmlouvaZastavarna As String,  _
                    ByVal UctovalZastavrna As String,  _
                    ByVal PocetKovuZastavarna As Integer,  _
                    ByVal DokladZastavarna1 As String,  _
                    ByVal DatumProdlouzeni As Date) As Zastavarna2Row
            Dim rowZastavarna2Row As Zastavarna2Row = CType(Me.NewRow,Zastavarna2Row)
            Dim columnValuesArray() As Object = New Object() {_ID_Zastavarna, DokladZastavarna, DatumZastavyZastavarna, DatumVyplaceniZastavarna, DatumZruseniZastavarna, DatumPrevedeniZastavarna, PredmetZastavarna, KodSkupinyZastavarna, SerioveCisloZastavarna, PrislusenstviZastavarna, PoznamkaZastavarna, Poznamka2Zastavarna, KodAdresareZastavarna, StavZastavarna, ProdlouzeniZastavarna, GramuZastavarna, KcZaGramZastavarna, RyzostZastavarna, ZastavenoZaZastavarna, PoplatekZastavarna, VracenoZastavarna, ProdejZastavarna, DnuZastavarna, OstatniZastavarna, VIPZastavarna, SmlouvaZastavarna, UctovalZastavrna, PocetKovuZastavarna, DokladZastavarna1, DatumProdlouzeni}
            rowZastavarna2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowZastavarna2Row)
            Return rowZastavarna2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_ID_Zastavarna(ByVal _ID_Zastavarna As Integer) As Zastavarna2Row
            Return CType(Me.Rows.Find(New Object() {_ID_Zastavarna}),Zastavarna2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Zastavarna2DataTable = CType(MyBase.Clone,Zastavarna2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Zastavarna2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnID_Zastavarna = MyBase.Columns("ID-Zastavarna")
            Me.columnDokladZastavarna = MyBase.Columns("DokladZastavarna")
            Me.columnDatumZastavyZastavarna = MyBase.Columns("DatumZastavyZastavarna")
            Me.columnDatumVyplaceniZastavarna = MyBase.Columns("DatumVyplaceniZastavarna")
            Me.columnDatumZruseniZastavarna = MyBase.Columns("DatumZruseniZastavarna")
            Me.columnDatumPrevedeniZastavarna = MyBase.Columns("DatumPrevedeniZastavarna")
            Me.columnPredmetZastavarna = MyBase.Columns("PredmetZastavarna")
            Me.columnKodSkupinyZastavarna = MyBase.Columns("KodSkupinyZastavarna")
            Me.columnSerioveCisloZastavarna = MyBase.Columns("SerioveCisloZastavarna")
            Me.columnPrislusenstviZastavarna = MyBase.Columns("PrislusenstviZastavarna")
            Me.columnPoznamkaZastavarna = MyBase.Columns("PoznamkaZastavarna")
            Me.columnPoznamka2Zastavarna = MyBase.Columns("Poznamka2Zastavarna")
            Me.columnKodAdresareZastavarna = MyBase.Columns("KodAdresareZastavarna")
            Me.columnStavZastavarna = MyBase.Columns("StavZastavarna")
            Me.columnProdlouzeniZastavarna = MyBase.Columns("ProdlouzeniZastavarna")
            Me.columnGramuZastavarna = MyBase.Columns("GramuZastavarna")
            Me.columnKcZaGramZastavarna = MyBase.Columns("KcZaGramZastavarna")
            Me.columnRyzostZastavarna = MyBase.Columns("RyzostZastavarna")
            Me.columnZastavenoZaZastavarna = MyBase.Columns("ZastavenoZaZastavarna")
            Me.columnPoplatekZastavarna = MyBase.Columns("PoplatekZastavarna")
            Me.columnVracenoZastavarna = MyBase.Columns("VracenoZastavarna")
            Me.columnProdejZastavarna = MyBase.Columns("ProdejZastavarna")
            Me.columnDnuZastavarna = MyBase.Columns("DnuZastavarna")
            Me.columnOstatniZastavarna = MyBase.Columns("OstatniZastavarna")
            Me.columnVIPZastavarna = MyBase.Columns("VIPZastavarna")
            Me.columnSmlouvaZastavarna = MyBase.Columns("SmlouvaZastavarna")
            Me.columnUctovalZastavrna = MyBase.Columns("UctovalZastavrna")
            Me.columnPocetKovuZastavarna = MyBase.Columns("PocetKovuZastavarna")
            Me.columnDokladZastavarna1 = MyBase.Columns("DokladZastavarna1")
            Me.columnDatumProdlouzeni = MyBase.Columns("DatumProdlouzeni")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnID_Zastavarna = New Global.System.Data.DataColumn("ID-Zastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Zastavarna.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Zastavarna")
            Me._columnID_Zastavarna.ExtendedProperties.Add("Generator_UserColumnName", "ID-Zastavarna")
            MyBase.Columns.Add(Me._columnID_Zastavarna)
            Me.columnDokladZastavarna = New Global.System.Data.DataColumn("DokladZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDokladZastavarna)
            Me.columnDatumZastavyZastavarna = New Global.System.Data.DataColumn("DatumZastavyZastavarna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumZastavyZastavarna)
            Me.columnDatumVyplaceniZastavarna = New Global.System.Data.DataColumn("DatumVyplaceniZastavarna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumVyplaceniZastavarna)
            Me.columnDatumZruseniZastavarna = New Global.System.Data.DataColumn("DatumZruseniZastavarna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumZruseniZastavarna)
            Me.columnDatumPrevedeniZastavarna = New Global.System.Data.DataColumn("DatumPrevedeniZastavarna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumPrevedeniZastavarna)
            Me.columnPredmetZastavarna = New Global.System.Data.DataColumn("PredmetZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredmetZastavarna)
            Me.columnKodSkupinyZastavarna = New Global.System.Data.DataColumn("KodSkupinyZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodSkupinyZastavarna)
            Me.columnSerioveCisloZastavarna = New Global.System.Data.DataColumn("SerioveCisloZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerioveCisloZastavarna)
            Me.columnPrislusenstviZastavarna = New Global.System.Data.DataColumn("PrislusenstviZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrislusenstviZastavarna)
            Me.columnPoznamkaZastavarna = New Global.System.Data.DataColumn("PoznamkaZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamkaZastavarna)
            Me.columnPoznamka2Zastavarna = New Global.System.Data.DataColumn("Poznamka2Zastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamka2Zastavarna)
            Me.columnKodAdresareZastavarna = New Global.System.Data.DataColumn("KodAdresareZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKodAdresareZastavarna)
            Me.columnStavZastavarna = New Global.System.Data.DataColumn("StavZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavZastavarna)
            Me.columnProdlouzeniZastavarna = New Global.System.Data.DataColumn("ProdlouzeniZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdlouzeniZastavarna)
            Me.columnGramuZastavarna = New Global.System.Data.DataColumn("GramuZastavarna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGramuZastavarna)
            Me.columnKcZaGramZastavarna = New Global.System.Data.DataColumn("KcZaGramZastavarna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcZaGramZastavarna)
            Me.columnRyzostZastavarna = New Global.System.Data.DataColumn("RyzostZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRyzostZastavarna)
            Me.columnZastavenoZaZastavarna = New Global.System.Data.DataColumn("ZastavenoZaZastavarna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZastavenoZaZastavarna)
            Me.columnPoplatekZastavarna = New Global.System.Data.DataColumn("PoplatekZastavarna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoplatekZastavarna)
            Me.columnVracenoZastavarna = New Global.System.Data.DataColumn("VracenoZastavarna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVracenoZastavarna)
            Me.columnProdejZastavarna = New Global.System.Data.DataColumn("ProdejZastavarna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdejZastavarna)
            Me.columnDnuZastavarna = New Global.System.Data.DataColumn("DnuZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDnuZastavarna)
            Me.columnOstatniZastavarna = New Global.System.Data.DataColumn("OstatniZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOstatniZastavarna)
            Me.columnVIPZastavarna = New Global.System.Data.DataColumn("VIPZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIPZastavarna)
            Me.columnSmlouvaZastavarna = New Global.System.Data.DataColumn("SmlouvaZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmlouvaZastavarna)
            Me.columnUctovalZastavrna = New Global.System.Data.DataColumn("UctovalZastavrna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUctovalZastavrna)
            Me.columnPocetKovuZastavarna = New Global.System.Data.DataColumn("PocetKovuZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetKovuZastavarna)
            Me.columnDokladZastavarna1 = New Global.System.Data.DataColumn("DokladZastavarna1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDokladZastavarna1)
            Me.columnDatumProdlouzeni = New Global.System.Data.DataColumn("DatumProdlouzeni", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumProdlouzeni)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_Zastavarna}, true))
            Me._columnID_Zastavarna.AutoIncrementSeed = 1
            Me._columnID_Zastavarna.AllowDBNull = false
            Me._columnID_Zastavarna.Unique = true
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
            Me.columnDokladZastavarna1.Caption = "DokladZastavarna"
            Me.columnDokladZastavarna1.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewZastavarna2Row() As Zastavarna2Row
            Return CType(Me.NewRow,Zastavarna2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Zastavarna2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Zastavarna2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Zastavarna2RowChanged(Me, New Zastavarna2RowChangeEvent(CType(e.Row,Zastavarna2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Zastavarna2RowChanging(Me, New Zastavarna2RowChangeEvent(CType(e.Row,Zastavarna2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Zastavarna2RowDeleted(Me, New Zastavarna2RowChangeEvent(CType(e.Row,Zastavarna2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Zastavarna2RowDeleting(Me, New Zastavarna2RowChangeEvent(CType(e.Row,Zastavarna2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveZastavarna2Row(ByVal row As Zastavarna2Row)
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
            attribute2.FixedValue = "Zastavarna2DataTable"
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
    Partial Public Class ZastavarnaSoucetDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZastavarnaSoucetRow)
        
        Private columnZastavenoZaZastavarna1 As Global.System.Data.DataColumn
        
        Private columnPoplatekZastavarna2 As Global.System.Data.DataColumn
        
        Private columnVracenoZastavarna3 As Global.System.Data.DataColumn
        
        Private columnSmlouvaZastavarna As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ZastavarnaSoucet"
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
        Public ReadOnly Property ZastavenoZaZastavarna1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZastavenoZaZastavarna1
            End Get
        End Property
        
    End Class
    
End Class
