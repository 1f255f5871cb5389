Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaloobchodDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaloobchodRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MaloobchodRowDeletingEvent) Is Nothing) Then
                RaiseEvent MaloobchodRowDeleting(Me, New MaloobchodRowChangeEvent(CType(e.Row,MaloobchodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMaloobchodRow(ByVal row As MaloobchodRow)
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
            attribute2.FixedValue = "MaloobchodDataTable"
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
    Partial Public Class Maloobchod1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Maloobchod1Row)
        
        Private _columnID_Mal As Global.System.Data.DataColumn
        
        Private columnDatumNakupuMal As Global.System.Data.DataColumn
        
        Private columnDatumProdejeMal As Global.System.Data.DataColumn
        
        Private columnDatumZruseniMal As Global.System.Data.DataColumn
        
        Private columnPredmetMal As Global.System.Data.DataColumn
        
        Private columnPoznamkaMal As Global.System.Data.DataColumn
        
        Private columnPoznamka2Mal As Global.System.Data.DataColumn
        
        Private columnStavMal As Global.System.Data.DataColumn
        
        Private columnKodSkupinyMal As Global.System.Data.DataColumn
        
        Private columnKodDodavateleMal As Global.System.Data.DataColumn
        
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
            Me.TableName = "Maloobchod1"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalSPDHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalSPDH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalBezDPHcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalBezDPHc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalDPHcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalDPHc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejMalSDPHcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejMalSDPHc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EanMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEanMal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Maloobchod1Row
            Get
                Return CType(Me.Rows(index),Maloobchod1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Maloobchod1RowChanging As Maloobchod1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Maloobchod1RowChanged As Maloobchod1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Maloobchod1RowDeleting As Maloobchod1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Maloobchod1RowDeleted As Maloobchod1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMaloobchod1Row(ByVal row As Maloobchod1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMaloobchod1Row( _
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
                    ByVal EanMal As String) As Maloobchod1Row
            Dim rowMaloobchod1Row As Maloobchod1Row = CType(Me.NewRow,Maloobchod1Row)
            Dim columnValuesArray() As Object = New Object() {_ID_Mal, DatumNakupuMal, DatumProdejeMal, DatumZruseniMal, PredmetMal, PoznamkaMal, Poznamka2Mal, StavMal, KodSkupinyMal, KodDodavateleMal, FaCisloMal, UctovalMal, DokladMal, NakupMalBezDPH, NakupMalDPH, NakupMalSDPH, NakupMalBezDPHc, NakupMalDPHc, NakupMalSDPHc, KusuMal, ProdejMalBezDPH, ProdejMalDPH, ProdejMalSPDH, ProdejMalBezDPHc, ProdejMalDPHc, ProdejMalSDPHc, EanMal}
            rowMaloobchod1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowMaloobchod1Row)
            Return rowMaloobchod1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_ID_Mal(ByVal _ID_Mal As Integer) As Maloobchod1Row
            Return CType(Me.Rows.Find(New Object() {_ID_Mal}),Maloobchod1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Maloobchod1DataTable = CType(MyBase.Clone,Maloobchod1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Maloobchod1DataTable()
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
        
    End Class
    
End Class
