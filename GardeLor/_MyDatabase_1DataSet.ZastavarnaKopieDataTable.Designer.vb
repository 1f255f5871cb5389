Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ZastavarnaKopieDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZastavarnaKopieRow)
        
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
        Public ReadOnly Property PredmetZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPredmetZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodSkupinyZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodSkupinyZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SerioveCisloZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerioveCisloZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrislusenstviZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrislusenstviZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PoznamkaZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamkaZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Poznamka2ZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamka2Zastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodAdresareZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodAdresareZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GramuZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGramuZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KcZaGramZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKcZaGramZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RyzostZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRyzostZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZastavenoZaZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZastavenoZaZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PoplatekZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoplatekZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VracenoZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVracenoZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdejZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdejZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OstatniZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOstatniZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VIPZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIPZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PocetKovuZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocetKovuZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DnuZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDnuZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SmlouvaZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmlouvaZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _ID_ZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_Zastavarna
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ZastavarnaKopieRow
            Get
                Return CType(Me.Rows(index),ZastavarnaKopieRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddZastavarnaKopieRow(ByVal row As ZastavarnaKopieRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddZastavarnaKopieRow( _
                    ByVal PredmetZastavarna As String,  _
                    ByVal KodSkupinyZastavarna As Integer,  _
                    ByVal SerioveCisloZastavarna As String,  _
                    ByVal PrislusenstviZastavarna As String,  _
                    ByVal PoznamkaZastavarna As String,  _
                    ByVal Poznamka2Zastavarna As String,  _
                    ByVal KodAdresareZastavarna As Integer,  _
                    ByVal GramuZastavarna As Decimal,  _
                    ByVal KcZaGramZastavarna As Decimal,  _
                    ByVal RyzostZastavarna As String,  _
                    ByVal ZastavenoZaZastavarna As Decimal,  _
                    ByVal PoplatekZastavarna As Decimal,  _
                    ByVal VracenoZastavarna As Decimal,  _
                    ByVal ProdejZastavarna As Decimal,  _
                    ByVal OstatniZastavarna As String,  _
                    ByVal VIPZastavarna As String,  _
                    ByVal PocetKovuZastavarna As Integer,  _
                    ByVal DnuZastavarna As Integer,  _
                    ByVal SmlouvaZastavarna As String,  _
                    ByVal _ID_Zastavarna As Integer) As ZastavarnaKopieRow
            Dim rowZastavarnaKopieRow As ZastavarnaKopieRow = CType(Me.NewRow,ZastavarnaKopieRow)
            Dim columnValuesArray() As Object = New Object() {PredmetZastavarna, KodSkupinyZastavarna, SerioveCisloZastavarna, PrislusenstviZastavarna, PoznamkaZastavarna, Poznamka2Zastavarna, KodAdresareZastavarna, GramuZastavarna, KcZaGramZastavarna, RyzostZastavarna, ZastavenoZaZastavarna, PoplatekZastavarna, VracenoZastavarna, ProdejZastavarna, OstatniZastavarna, VIPZastavarna, PocetKovuZastavarna, DnuZastavarna, SmlouvaZastavarna, _ID_Zastavarna}
            rowZastavarnaKopieRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowZastavarnaKopieRow)
            Return rowZastavarnaKopieRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_ID_Zastavarna(ByVal _ID_Zastavarna As Integer) As ZastavarnaKopieRow
            Return CType(Me.Rows.Find(New Object() {_ID_Zastavarna}),ZastavarnaKopieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZastavarnaKopieDataTable = CType(MyBase.Clone,ZastavarnaKopieDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZastavarnaKopieDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPredmetZastavarna = MyBase.Columns("PredmetZastavarna")
            Me.columnKodSkupinyZastavarna = MyBase.Columns("KodSkupinyZastavarna")
            Me.columnSerioveCisloZastavarna = MyBase.Columns("SerioveCisloZastavarna")
            Me.columnPrislusenstviZastavarna = MyBase.Columns("PrislusenstviZastavarna")
            Me.columnPoznamkaZastavarna = MyBase.Columns("PoznamkaZastavarna")
            Me.columnPoznamka2Zastavarna = MyBase.Columns("Poznamka2Zastavarna")
            Me.columnKodAdresareZastavarna = MyBase.Columns("KodAdresareZastavarna")
            Me.columnGramuZastavarna = MyBase.Columns("GramuZastavarna")
            Me.columnKcZaGramZastavarna = MyBase.Columns("KcZaGramZastavarna")
            Me.columnRyzostZastavarna = MyBase.Columns("RyzostZastavarna")
            Me.columnZastavenoZaZastavarna = MyBase.Columns("ZastavenoZaZastavarna")
            Me.columnPoplatekZastavarna = MyBase.Columns("PoplatekZastavarna")
            Me.columnVracenoZastavarna = MyBase.Columns("VracenoZastavarna")
            Me.columnProdejZastavarna = MyBase.Columns("ProdejZastavarna")
            Me.columnOstatniZastavarna = MyBase.Columns("OstatniZastavarna")
            Me.columnVIPZastavarna = MyBase.Columns("VIPZastavarna")
            Me.columnPocetKovuZastavarna = MyBase.Columns("PocetKovuZastavarna")
            Me.columnDnuZastavarna = MyBase.Columns("DnuZastavarna")
            Me.columnSmlouvaZastavarna = MyBase.Columns("SmlouvaZastavarna")
            Me._columnID_Zastavarna = MyBase.Columns("ID-Zastavarna")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnOstatniZastavarna = New Global.System.Data.DataColumn("OstatniZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOstatniZastavarna)
            Me.columnVIPZastavarna = New Global.System.Data.DataColumn("VIPZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIPZastavarna)
            Me.columnPocetKovuZastavarna = New Global.System.Data.DataColumn("PocetKovuZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetKovuZastavarna)
            Me.columnDnuZastavarna = New Global.System.Data.DataColumn("DnuZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDnuZastavarna)
            Me.columnSmlouvaZastavarna = New Global.System.Data.DataColumn("SmlouvaZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmlouvaZastavarna)
            Me._columnID_Zastavarna = New Global.System.Data.DataColumn("ID-Zastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Zastavarna.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Zastavarna")
            Me._columnID_Zastavarna.ExtendedProperties.Add("Generator_UserColumnName", "ID-Zastavarna")
            MyBase.Columns.Add(Me._columnID_Zastavarna)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_Zastavarna}, true))
            Me.columnPredmetZastavarna.MaxLength = 100
            Me.columnSerioveCisloZastavarna.MaxLength = 100
            Me.columnPrislusenstviZastavarna.MaxLength = 500
            Me.columnPoznamkaZastavarna.MaxLength = 500
            Me.columnPoznamka2Zastavarna.MaxLength = 500
            Me.columnRyzostZastavarna.MaxLength = 100
            Me.columnOstatniZastavarna.MaxLength = 100
            Me.columnVIPZastavarna.MaxLength = 100
            Me.columnSmlouvaZastavarna.MaxLength = 100
            Me._columnID_Zastavarna.AllowDBNull = false
            Me._columnID_Zastavarna.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewZastavarnaKopieRow() As ZastavarnaKopieRow
            Return CType(Me.NewRow,ZastavarnaKopieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZastavarnaKopieRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZastavarnaKopieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ZastavarnaKopieRowChanged(Me, New ZastavarnaKopieRowChangeEvent(CType(e.Row,ZastavarnaKopieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ZastavarnaKopieRowChanging(Me, New ZastavarnaKopieRowChangeEvent(CType(e.Row,ZastavarnaKopieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ZastavarnaKopieRowDeleted(Me, New ZastavarnaKopieRowChangeEvent(CType(e.Row,ZastavarnaKopieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ZastavarnaKopieRowDeleting(Me, New ZastavarnaKopieRowChangeEvent(CType(e.Row,ZastavarnaKopieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveZastavarnaKopieRow(ByVal row As ZastavarnaKopieRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
