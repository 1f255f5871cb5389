Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ZastavarnaDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZastavarnaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PredmetZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPredmetZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StavZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStavZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UctovalZastavrnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUctovalZastavrna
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
        Public ReadOnly Property SkupinyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkupiny
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumVyplaceniZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumVyplaceniZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumZruseniZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumZruseniZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumPrevedeniZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumPrevedeniZastavarna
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
        Public ReadOnly Property ProdlouzeniZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdlouzeniZastavarna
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
        Public ReadOnly Property DnuZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDnuZastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JmenoAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJmenoAdresar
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
        Public ReadOnly Property PrislusenstviZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrislusenstviZastavarna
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
        Public ReadOnly Property Poznamka2ZastavarnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznamka2Zastavarna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumProdlouzeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumProdlouzeni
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ZastavarnaRow
            Get
                Return CType(Me.Rows(index),ZastavarnaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZastavarnaRowChanging As ZastavarnaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZastavarnaRowChanged As ZastavarnaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZastavarnaRowDeleting As ZastavarnaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZastavarnaRowDeleted As ZastavarnaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddZastavarnaRow(ByVal row As ZastavarnaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddZastavarnaRow( _
                    ByVal _ID_Zastavarna As Integer,  _
                    ByVal SmlouvaZastavarna As String,  _
                    ByVal RCAdresar As String,  _
                    ByVal PrijmeniAdresar As String,  _
                    ByVal DatumZastavyZastavarna As Date,  _
                    ByVal PredmetZastavarna As String,  _
                    ByVal StavZastavarna As String,  _
                    ByVal UctovalZastavrna As String,  _
                    ByVal VIPZastavarna As String,  _
                    ByVal Skupiny As String,  _
                    ByVal DatumVyplaceniZastavarna As Date,  _
                    ByVal DatumZruseniZastavarna As Date,  _
                    ByVal DatumPrevedeniZastavarna As Date,  _
                    ByVal PoznamkaZastavarna As String,  _
                    ByVal ProdlouzeniZastavarna As Integer,  _
                    ByVal ZastavenoZaZastavarna As Decimal,  _
                    ByVal PoplatekZastavarna As Decimal,  _
                    ByVal VracenoZastavarna As Decimal,  _
                    ByVal ProdejZastavarna As Decimal,  _
                    ByVal DnuZastavarna As Integer,  _
                    ByVal JmenoAdresar As String,  _
                    ByVal PocetKovuZastavarna As Integer,  _
                    ByVal PrislusenstviZastavarna As String,  _
                    ByVal GramuZastavarna As Decimal,  _
                    ByVal KcZaGramZastavarna As Decimal,  _
                    ByVal RyzostZastavarna As String,  _
                    ByVal Poznamka2Zastavarna As String,  _
                    ByVal DatumProdlouzeni As Date) As ZastavarnaRow
            Dim rowZastavarnaRow As ZastavarnaRow = CType(Me.NewRow,ZastavarnaRow)
            Dim columnValuesArray() As Object = New Object() {_ID_Zastavarna, SmlouvaZastavarna, RCAdresar, PrijmeniAdresar, DatumZastavyZastavarna, PredmetZastavarna, StavZastavarna, UctovalZastavrna, VIPZastavarna, Skupiny, DatumVyplaceniZastavarna, DatumZruseniZastavarna, DatumPrevedeniZastavarna, PoznamkaZastavarna, ProdlouzeniZastavarna, ZastavenoZaZastavarna, PoplatekZastavarna, VracenoZastavarna, ProdejZastavarna, DnuZastavarna, JmenoAdresar, PocetKovuZastavarna, PrislusenstviZastavarna, GramuZastavarna, KcZaGramZastavarna, RyzostZastavarna, Poznamka2Zastavarna, DatumProdlouzeni}
            rowZastavarnaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowZastavarnaRow)
            Return rowZastavarnaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZastavarnaDataTable = CType(MyBase.Clone,ZastavarnaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZastavarnaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnID_Zastavarna = MyBase.Columns("ID-Zastavarna")
            Me.columnSmlouvaZastavarna = MyBase.Columns("SmlouvaZastavarna")
            Me.columnRCAdresar = MyBase.Columns("RCAdresar")
            Me.columnPrijmeniAdresar = MyBase.Columns("PrijmeniAdresar")
            Me.columnDatumZastavyZastavarna = MyBase.Columns("DatumZastavyZastavarna")
            Me.columnPredmetZastavarna = MyBase.Columns("PredmetZastavarna")
            Me.columnStavZastavarna = MyBase.Columns("StavZastavarna")
            Me.columnUctovalZastavrna = MyBase.Columns("UctovalZastavrna")
            Me.columnVIPZastavarna = MyBase.Columns("VIPZastavarna")
            Me.columnSkupiny = MyBase.Columns("Skupiny")
            Me.columnDatumVyplaceniZastavarna = MyBase.Columns("DatumVyplaceniZastavarna")
            Me.columnDatumZruseniZastavarna = MyBase.Columns("DatumZruseniZastavarna")
            Me.columnDatumPrevedeniZastavarna = MyBase.Columns("DatumPrevedeniZastavarna")
            Me.columnPoznamkaZastavarna = MyBase.Columns("PoznamkaZastavarna")
            Me.columnProdlouzeniZastavarna = MyBase.Columns("ProdlouzeniZastavarna")
            Me.columnZastavenoZaZastavarna = MyBase.Columns("ZastavenoZaZastavarna")
            Me.columnPoplatekZastavarna = MyBase.Columns("PoplatekZastavarna")
            Me.columnVracenoZastavarna = MyBase.Columns("VracenoZastavarna")
            Me.columnProdejZastavarna = MyBase.Columns("ProdejZastavarna")
            Me.columnDnuZastavarna = MyBase.Columns("DnuZastavarna")
            Me.columnJmenoAdresar = MyBase.Columns("JmenoAdresar")
            Me.columnPocetKovuZastavarna = MyBase.Columns("PocetKovuZastavarna")
            Me.columnPrislusenstviZastavarna = MyBase.Columns("PrislusenstviZastavarna")
            Me.columnGramuZastavarna = MyBase.Columns("GramuZastavarna")
            Me.columnKcZaGramZastavarna = MyBase.Columns("KcZaGramZastavarna")
            Me.columnRyzostZastavarna = MyBase.Columns("RyzostZastavarna")
            Me.columnPoznamka2Zastavarna = MyBase.Columns("Poznamka2Zastavarna")
            Me.columnDatumProdlouzeni = MyBase.Columns("DatumProdlouzeni")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnID_Zastavarna = New Global.System.Data.DataColumn("ID-Zastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Zastavarna.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Zastavarna")
            Me._columnID_Zastavarna.ExtendedProperties.Add("Generator_UserColumnName", "ID-Zastavarna")
            MyBase.Columns.Add(Me._columnID_Zastavarna)
            Me.columnSmlouvaZastavarna = New Global.System.Data.DataColumn("SmlouvaZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmlouvaZastavarna)
            Me.columnRCAdresar = New Global.System.Data.DataColumn("RCAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCAdresar)
            Me.columnPrijmeniAdresar = New Global.System.Data.DataColumn("PrijmeniAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrijmeniAdresar)
            Me.columnDatumZastavyZastavarna = New Global.System.Data.DataColumn("DatumZastavyZastavarna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumZastavyZastavarna)
            Me.columnPredmetZastavarna = New Global.System.Data.DataColumn("PredmetZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredmetZastavarna)
            Me.columnStavZastavarna = New Global.System.Data.DataColumn("StavZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavZastavarna)
            Me.columnUctovalZastavrna = New Global.System.Data.DataColumn("UctovalZastavrna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUctovalZastavrna)
            Me.columnVIPZastavarna = New Global.System.Data.DataColumn("VIPZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIPZastavarna)
            Me.columnSkupiny = New Global.System.Data.DataColumn("Skupiny", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkupiny)
            Me.columnDatumVyplaceniZastavarna = New Global.System.Data.DataColumn("DatumVyplaceniZastavarna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumVyplaceniZastavarna)
            Me.columnDatumZruseniZastavarna = New Global.System.Data.DataColumn("DatumZruseniZastavarna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumZruseniZastavarna)
            Me.columnDatumPrevedeniZastavarna = New Global.System.Data.DataColumn("DatumPrevedeniZastavarna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumPrevedeniZastavarna)
            Me.columnPoznamkaZastavarna = New Global.System.Data.DataColumn("PoznamkaZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamkaZastavarna)
            Me.columnProdlouzeniZastavarna = New Global.System.Data.DataColumn("ProdlouzeniZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdlouzeniZastavarna)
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
            Me.columnJmenoAdresar = New Global.System.Data.DataColumn("JmenoAdresar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJmenoAdresar)
            Me.columnPocetKovuZastavarna = New Global.System.Data.DataColumn("PocetKovuZastavarna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocetKovuZastavarna)
            Me.columnPrislusenstviZastavarna = New Global.System.Data.DataColumn("PrislusenstviZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrislusenstviZastavarna)
            Me.columnGramuZastavarna = New Global.System.Data.DataColumn("GramuZastavarna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGramuZastavarna)
            Me.columnKcZaGramZastavarna = New Global.System.Data.DataColumn("KcZaGramZastavarna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKcZaGramZastavarna)
            Me.columnRyzostZastavarna = New Global.System.Data.DataColumn("RyzostZastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRyzostZastavarna)
            Me.columnPoznamka2Zastavarna = New Global.System.Data.DataColumn("Poznamka2Zastavarna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznamka2Zastavarna)
            Me.columnDatumProdlouzeni = New Global.System.Data.DataColumn("DatumProdlouzeni", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumProdlouzeni)
            Me._columnID_Zastavarna.ReadOnly = true
            Me.columnSmlouvaZastavarna.ReadOnly = true
            Me.columnSmlouvaZastavarna.MaxLength = 100
            Me.columnRCAdresar.ReadOnly = true
            Me.columnRCAdresar.MaxLength = 100
            Me.columnPrijmeniAdresar.ReadOnly = true
            Me.columnPrijmeniAdresar.MaxLength = 100
            Me.columnDatumZastavyZastavarna.ReadOnly = true
            Me.columnPredmetZastavarna.ReadOnly = true
            Me.columnPredmetZastavarna.MaxLength = 100
            Me.columnStavZastavarna.ReadOnly = true
            Me.columnStavZastavarna.MaxLength = 100
            Me.columnUctovalZastavrna.ReadOnly = true
            Me.columnUctovalZastavrna.MaxLength = 100
            Me.columnVIPZastavarna.ReadOnly = true
            Me.columnVIPZastavarna.MaxLength = 100
            Me.columnSkupiny.ReadOnly = true
            Me.columnSkupiny.MaxLength = 100
            Me.columnDatumVyplaceniZastavarna.ReadOnly = true
            Me.columnDatumZruseniZastavarna.ReadOnly = true
            Me.columnDatumPrevedeniZastavarna.ReadOnly = true
            Me.columnPoznamkaZastavarna.ReadOnly = true
            Me.columnPoznamkaZastavarna.MaxLength = 500
            Me.columnProdlouzeniZastavarna.ReadOnly = true
            Me.columnZastavenoZaZastavarna.ReadOnly = true
            Me.columnPoplatekZastavarna.ReadOnly = true
            Me.columnVracenoZastavarna.ReadOnly = true
            Me.columnProdejZastavarna.ReadOnly = true
            Me.columnDnuZastavarna.ReadOnly = true
            Me.columnJmenoAdresar.ReadOnly = true
            Me.columnJmenoAdresar.MaxLength = 100
            Me.columnPocetKovuZastavarna.ReadOnly = true
            Me.columnPrislusenstviZastavarna.ReadOnly = true
            Me.columnPrislusenstviZastavarna.MaxLength = 500
            Me.columnGramuZastavarna.ReadOnly = true
            Me.columnKcZaGramZastavarna.ReadOnly = true
            Me.columnRyzostZastavarna.ReadOnly = true
            Me.columnRyzostZastavarna.MaxLength = 100
            Me.columnPoznamka2Zastavarna.ReadOnly = true
            Me.columnPoznamka2Zastavarna.MaxLength = 500
            Me.columnDatumProdlouzeni.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewZastavarnaRow() As ZastavarnaRow
            Return CType(Me.NewRow,ZastavarnaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZastavarnaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZastavarnaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ZastavarnaRowChangedEvent) Is Nothing) Then
                RaiseEvent ZastavarnaRowChanged(Me, New ZastavarnaRowChangeEvent(CType(e.Row,ZastavarnaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ZastavarnaRowChangingEvent) Is Nothing) Then
                RaiseEvent ZastavarnaRowChanging(Me, New ZastavarnaRowChangeEvent(CType(e.Row,ZastavarnaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ZastavarnaRowDeletedEvent) Is Nothing) Then
                RaiseEvent ZastavarnaRowDeleted(Me, New ZastavarnaRowChangeEvent(CType(e.Row,ZastavarnaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ZastavarnaRowDeletingEvent) Is Nothing) Then
                RaiseEvent ZastavarnaRowDeleting(Me, New ZastavarnaRowChangeEvent(CType(e.Row,ZastavarnaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveZastavarnaRow(ByVal row As ZastavarnaRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
