' Declares the designer half of the Komise form: its buttons, text boxes, lists, tab pages and
' grid; three typed table adapters with binding sources; and a block of form-level fields for SQL
' Server Compact access and for numeric and text values. The constructor calls
' InitializeComponent, and Dispose releases the designer's component container before handing off
' to the base form. The fields are plain storage here. None of them is set to a value in this
' code, apart from the connection object, which is created when the form is constructed.
Imports System.Data.OleDb
Imports System.Math
Imports JADU
Imports Ionic.Zip
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Komise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every WithEvents control field below starts as Nothing, so InitializeComponent must run here
    ''' before anything else touches a control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Form disposal run even if disposing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose (disposing True), not from
            ' finalization. The Nothing check covers a form whose designer created no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same disposing flag lets the base class apply the same managed/unmanaged
            ' split.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses attach to them. Assigning a new control
    ''' to one of these fields moves its handlers to the new object and detaches them from the old
    ''' one.
    ''' </summary>
    Friend WithEvents tlProdat As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txSmlouvaZastavarny As System.Windows.Forms.TextBox
    Friend WithEvents txStavZastavarna As System.Windows.Forms.TextBox
    Friend WithEvents tlVymazatPolozku As System.Windows.Forms.Button
    Friend WithEvents Komise2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CelkemVraceno As System.Windows.Forms.TextBox
    Friend WithEvents CelkemPujceno As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txVratit As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txDoporucenyProdej As System.Windows.Forms.TextBox
    Friend WithEvents txPoplatek As System.Windows.Forms.TextBox
    Friend WithEvents txVykup As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents webSearch As System.Windows.Forms.Button
    Friend WithEvents txVyrobniCislo As System.Windows.Forms.TextBox
    Friend WithEvents txPrislusenstvi As System.Windows.Forms.TextBox
    Friend WithEvents txPoznamka As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabZlato As System.Windows.Forms.TabPage
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txKusuKovu As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txKcZaGram As System.Windows.Forms.TextBox
    Friend WithEvents txGramu As System.Windows.Forms.TextBox
    Friend WithEvents DetailZlato As System.Windows.Forms.CheckedListBox
    Friend WithEvents RyzostZlato As System.Windows.Forms.ListBox
    Friend WithEvents VecZlato As System.Windows.Forms.ListBox
    Friend WithEvents TabMobil As System.Windows.Forms.TabPage
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents DetailMobil As System.Windows.Forms.CheckedListBox
    Friend WithEvents txCisloMobil As System.Windows.Forms.TextBox
    Friend WithEvents txPinMobil As System.Windows.Forms.TextBox
    Friend WithEvents txKreditMobil As System.Windows.Forms.TextBox
    Friend WithEvents TabPrislusenstvi As System.Windows.Forms.TabPage
    Friend WithEvents tlVyplatit As System.Windows.Forms.Button
    Friend WithEvents tlVratit As System.Windows.Forms.Button
    Friend WithEvents tPoznamka2 As System.Windows.Forms.TextBox
    Friend WithEvents tUlozit As System.Windows.Forms.Button
    ''' <summary>
    ''' The adapter types come from the generated table adapter namespace of the typed dataset
    ''' _MyDatabase_1DataSet. Each is a separate field, so each can be filled or updated on its own.
    ''' </summary>
    Friend WithEvents IDAdresar1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.IDAdresar1TableAdapter
    Friend WithEvents IDAdresar1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDPokladny1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.IDPokladny1TableAdapter
    Friend WithEvents IDPokladny1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDKomise1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDKomise1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.IDKomise1TableAdapter
    Friend WithEvents GBZakaznik As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents A72 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents A71 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents A11 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents A9 As System.Windows.Forms.TextBox
    Friend WithEvents A12 As System.Windows.Forms.TextBox
    Friend WithEvents A10 As System.Windows.Forms.TextBox
    Friend WithEvents A8 As System.Windows.Forms.TextBox
    Friend WithEvents A3 As System.Windows.Forms.TextBox
    Friend WithEvents A7 As System.Windows.Forms.TextBox
    Friend WithEvents A6 As System.Windows.Forms.TextBox
    Friend WithEvents A5 As System.Windows.Forms.TextBox
    Friend WithEvents A4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' conStr1 is a public String and starts as Nothing. Nothing in this code copies it into the
    ''' connection, so a connection string has to be set on the connection before it can be opened.
    ''' </summary>
    Public conStr1 As String
    ''' <summary>
    ''' command and read are declared without New, so they stay Nothing until assigned. Calling a
    ''' member on either before that raises NullReferenceException.
    ''' </summary>
    Public command As System.Data.SqlServerCe.SqlCeCommand
    ''' <summary>
    ''' Unlike command and read, the connection is created at field initialization, so it already
    ''' exists, closed and without a connection string, when the constructor finishes.
    ''' </summary>
    Public connection As New System.Data.SqlServerCe.SqlCeConnection
    Public read As System.Data.SqlServerCe.SqlCeDataReader
    ''' <summary>
    ''' Dim at class level makes these Private. As DateTime values they default to
    ''' DateTime.MinValue, not Nothing, so an unset date cannot be told apart by a Nothing check.
    ''' </summary>
    Dim DatumVyplaceniJe, DatumZastavyJe As DateTime
    ''' <summary>
    ''' Double fields default to 0 until assigned, so a calculation that reads one before it is set
    ''' silently uses zero.
    ''' </summary>
    Public GramuKomiseVypocet, KcZaGramKomiseVypocet, NakupKomiseVypocet, RabatKomiseVypocet, ProdejKomiseVypocet As Double
    Public DoporucenyKomiseVypocet, PocetKsKovuKomiseVypocet As Double
    Dim prPredmetKomise As String
    Dim prPoznamkyKomise As String
    ''' <summary>
    ''' These public String fields default to Nothing, not an empty string. VB concatenation and Len
    ''' treat Nothing as empty, but calling .Length or .Trim on an unset field throws.
    ''' </summary>
    Public PredmetKomiseDetail, SerioveCisloKomiseDetail, PrislusenstviKomiseDetail, PoznamkaKomiseDetail, Poznamka2KomiseDetail, SkupinyKomiseDetail, RyzostKomiseDetail As String
    ''' <summary>
    ''' KodSkupinyKomiseDetail is an Integer and starts at 0 until assigned.
    ''' </summary>
    Public KodSkupinyKomiseDetail As Integer
    Public GramuKomiseDetail, KcZaGramKomiseDetail, NakupKomiseDetail, PoplatekKomiseDetail, ProdejKomiseDetail, DoporucenyKomiseDetail, PocetKsKovuKomiseDetail As Double
    ''' <summary>
    ''' Like the other Dim declarations at class level, these Strings are Private to the form and
    ''' start as Nothing.
    ''' </summary>
    Dim zmena, SkupinaProZapis, NactenaSkupina, ZapisKoduSkupiny, PridaniPolozky, TextMobilu As String
    Dim NedoplatekPoplatku As Double
    Dim vPoradku, PrSerCPre, PrZastPre, PrPozn, PrPrisPre As String
    Dim pPr, pPr1, pPr2, pPr3, ZGramu2, ZKcG2, ZRyzost2 As String
    ''' <summary>
    ''' dPr through dPr3 are private Doubles starting at 0, separate from the public values above.
    ''' </summary>
    Dim dPr, dPr1, dPr2, dPr3 As Double
    Dim UctovalTisk As String
    ''' <summary>
    ''' NakupTisk, RabatTisk, ProdejTisk and ZauctovanaCastka are private Doubles that start at 0.
    ''' </summary>
    Dim NakupTisk, RabatTisk, ProdejTisk, ZauctovanaCastka As Double
    ''' <summary>
    ''' These Doubles are private to the form and start at 0 until assigned.
    ''' </summary>
    Dim CastakaSmlovy, BudouciNakup, VysledekProcent, VysledekBezProcent As Double

End Class
