' Declares a Windows Forms window, its designer-created controls and a large set of class-level
' fields that hold working state. The constructor runs InitializeComponent, and Dispose releases
' the designer's component container before the base form cleans up. Alongside the controls it
' keeps a SQL Server Compact connection, command and reader, typed table adapters with binding
' sources for the Hodnoceni and Nastaveni tables, and printing components. The fields start at
' their type defaults (0, Nothing, DateTime.MinValue), and because they live on the form, any
' method of the form can read or change them between calls.
Imports System.Data.SqlServerCe

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Zastavarna
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates and lays out the WithEvents controls, so any code that touches a
    ''' control must run after this call, not before it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' components stays Nothing when no designer component needed a container, and when
            ' disposing is False (the finalizer path) managed objects are not touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents fields, Handles clauses bind to them, and assigning a new
    ''' control to a field moves its handlers to the new instance.
    ''' </summary>
    Friend WithEvents GBZakaznik As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents A72 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents A71 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tPropadle1 As System.Windows.Forms.TextBox
    Friend WithEvents tAktivni1 As System.Windows.Forms.TextBox
    Friend WithEvents tUkoncene1 As System.Windows.Forms.TextBox
    Friend WithEvents P7 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents P5 As System.Windows.Forms.Panel
    Friend WithEvents P4 As System.Windows.Forms.Panel
    Friend WithEvents P3 As System.Windows.Forms.Panel
    Friend WithEvents P2 As System.Windows.Forms.Panel
    Friend WithEvents P1 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents P6 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents A13 As System.Windows.Forms.TextBox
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
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' Each table adapter is paired with a binding source: the adapter fills or updates the typed
    ''' dataset table, and the binding source exposes that data to bound controls.
    ''' </summary>
    Friend WithEvents HodnoceniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.HodnoceniTableAdapter
    Friend WithEvents HodnoceniBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The print document, page setup dialog and preview dialog work as a set, with the dialogs
    ''' configuring or previewing the same PrintDocument2.
    ''' </summary>
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog2 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintPreviewDialog2 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents tlTiskSmlouvy As System.Windows.Forms.Button
    Friend WithEvents tlVlozitPozn As System.Windows.Forms.Button
    Friend WithEvents tlZrusitSml As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NastaveniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NastaveniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter
    Friend WithEvents ChVip As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' The connection is created with no connection string, so one must be assigned, for example
    ''' from conStr1, before Open is called; command and read stay Nothing until they are assigned.
    ''' </summary>
    Public conStr1 As String
    Public command As SqlCeCommand
    Public connection As New SqlCeConnection
    Public read As SqlCeDataReader
    ''' <summary>
    ''' Private auto-implemented property; it reads as Nothing until something sets it.
    ''' </summary>
    Private Property ZmenaPoziceZastavarny As String

    ''' <summary>
    ''' DateTime fields hold DateTime.MinValue until they are assigned.
    ''' </summary>
    Private DatumVyplaceniJe As DateTime
    Private DatumZastavyJe As DateTime

    ''' <summary>
    ''' Public Double fields start at 0.
    ''' </summary>
    Public GramuZasVypocet As Double
    Public KcZaGramZasVypocet As Double
    Public ZastavenoZaZasVypocet As Double
    Public PoplatekZasVypocet As Double
    Public VracenoZasVypocet As Double
    Public ProdejZasVypocet As Double
    Public PocetKsKovuZasVypocet As Double

    Private ZakaznikMaLet As Integer

    Public PredmetZasDetail As String
    Public SerioveCisloZasDetail As String
    Public PrislusenstviZasDetail As String
    Public PoznamkaZasDetail As String
    Public Poznamka2ZasDetail As String
    Public SkupinyZasDetail As String
    Public RyzostZasDetail As String
    Public KodSkupinyZasDetail As Integer
    Public GramuZasDetail As Double
    Public KcZaGramZasDetail As Double
    Public ZastavenoZaZasDetail As Double
    Public PoplatekZasDetail As Double
    Public VracenoZasDetail As Double
    Public ProdejZasDetail As Double
    Public PocetKsKovuZasDetail As Double

    ''' <summary>
    ''' A class-level Dim is Private in VB, so these fields are visible only inside the form.
    ''' </summary>
    Dim zmena As String
    Dim ZmenPredmetu As String
    Dim PrSerCPre As String
    Dim PrZastPre As String
    Dim PrPozn As String
    Dim PrPrisPre As String
    ''' <summary>
    ''' In VB.NET the single As clause applies to every name in the list, so all four of these are
    ''' String and the next line's four are all Double.
    ''' </summary>
    Dim pPr, pPr1, pPr2, pPr3 As String
    Dim dPr, dPr1, dPr2, dPr3 As Double
    Dim ZGramu2, ZKcG2, ZRyzost2 As String
    Public suma As Double
    Public doplusu As Double
    Public dominusu As Double
    Public tick As Double
    Public vap As Double
    Public p As Double
    Public u As Double
    Public up As Double
    Public ub As Double
    Public summarum As Double
    Public a1 As Double
    Public aP As Double
    Public aBP As Double
    Public AktivniCelkem As Double
    Public ZastavenoAdresar As String
    Public VyplacenoAdresar As String
    Public stav As String
    Public RodneCisloVyhodnoceni As String
    ''' <summary>
    ''' All four names here are Integer, because they share one As clause.
    ''' </summary>
    Dim PocetSmluvVIP, PocetSmluvVIP2, PoziceJeVIP, PoziceJeVIP2 As Integer
    Dim PocitatVIP As String
    Dim StavVIP As String
    Dim MinCastkaVIP As Double
    Dim ZmenaZakazana As String
    Dim AdresarVIPJeProcent As String
    Dim PocitatVIP2 As String
    Dim SkupinaProZapis As String
    Dim NactenaSkupina As String
    Dim ZapisKoduSkupiny As String
    Dim PridaniPolozky As String
    Dim TextMobilu As String
    Dim vPoradku As String
    ''' <summary>
    ''' Starts at 0 like every other Double field here.
    ''' </summary>
    Dim NedoplatekPoplatku As Double
    ' promenne pro vyhodnoceni vraceni podle popisu
    Private KopiePredmet As String
    ''' <summary>
    ''' These String fields are Nothing until assigned.
    ''' </summary>
    Private KopieSeriove As String
    Private KopiePrislusenstvi As String
    Private KopiePoznamka As String
    Private KopieRyzost As String
    Private KopieOstatni As String
    Private KopieVIP As String
    Private KopieGramu As Double
    Private KopieKcZaG As Double
    Private KopieZastavenoZa As Double
    Private KopiePoplatek As Double
    Private KopieVraceno As Double
    Private KopieProdej As Double
    ''' <summary>
    ''' These are Integer while the matching ZasDetail values are Double, so copying one into the
    ''' other needs a conversion; VB's CInt rounds halves to even, so 2.5 becomes 2 and 3.5 becomes
    ''' 4.
    ''' </summary>
    Private KopieKodSkupiny As Integer
    Private KopieKodAdresare As Integer
    Private KopieDnu As Integer
    Private KopiePocetKovu As Integer
End Class
