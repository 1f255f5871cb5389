' Holds the designer-managed part of a Windows Forms window: its controls, the binding sources and
' table adapters tied to a SQL Server Compact dataset, and form-level state such as a connection,
' command, reader and many numeric and text values that the form's methods share. The constructor
' must run InitializeComponent before any control field is used, because until then every control
' field is Nothing. Dispose releases the component container first and then the base form.
Imports System.Data.SqlServerCe

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VaP
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the container throws.
        Try
            ' When disposing is False, Dispose was reached from finalization, so the managed
            ' container is left alone; components is also Nothing when no component needed a
            ' container.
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
    ''' Each binding source is paired with a table adapter; declaring them WithEvents lets handlers
    ''' attach to them through Handles clauses.
    ''' </summary>
    Friend WithEvents IDVaP1BindingSource As BindingSource
    Friend WithEvents IDVaP1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.IDVaP1TableAdapter
    Friend WithEvents GBZakaznik As GroupBox
    Friend WithEvents Label35 As Label
    Friend WithEvents A72 As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents A71 As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents A11 As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents A9 As TextBox
    Friend WithEvents A12 As TextBox
    Friend WithEvents A10 As TextBox
    Friend WithEvents A8 As TextBox
    Friend WithEvents A3 As TextBox
    Friend WithEvents A7 As TextBox
    Friend WithEvents A6 As TextBox
    Friend WithEvents A5 As TextBox
    Friend WithEvents A4 As TextBox
    ''' <summary>
    ''' Buttons are declared WithEvents so that their click handlers can be wired with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents tlPrecenit As Button
    Friend WithEvents ZastavarnaSmlTypBindingSource As BindingSource
    Friend WithEvents ZastavarnaSmlTypTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaSmlTypTableAdapter
    Friend WithEvents Panel1 As Panel
    Friend WithEvents tlZrusitSml As Button
    Friend WithEvents tlVlozitPozn As Button
    Friend WithEvents Label13 As Label
    Friend WithEvents tlTiskSmlouvy As Button
    Friend WithEvents tlProdetBezNakupu As Button

    ''' <summary>
    ''' These fields are Public, so any code holding the form can reach them; the connection object
    ''' exists from construction but starts closed with no connection string.
    ''' </summary>
    Public conStr1 As String
    Public command As SqlCeCommand
    Public connection As New SqlCeConnection()
    Public read As SqlCeDataReader
    Dim items As New System.Collections.Specialized.StringCollection
    Dim DatumVyplaceniJe As DateTime
    Dim DatumZastavyJe As DateTime
    ''' <summary>
    ''' Every Public Double here starts at 0 until code assigns it.
    ''' </summary>
    Public GramuVaPVypocet As Double
    Public KcZaGramVaPVypocet As Double
    Public NakupVaPVypocet As Double
    Public RabatVaPVypocet As Double
    Public ProdejVaPVypocet As Double
    Public DoporucenyVaPVypocet As Double
    Public PocetKsKovuVaPVypocet As Double
    Dim ZakaznikMaLet As Integer
    Public PredmetVaPDetail As String
    Public SerioveCisloVaPDetail As String
    Public PrislusenstviVaPDetail As String
    Public PoznamkaVaPDetail As String
    Public Poznamka2VaPDetail As String
    Public SkupinyVaPDetail As String
    Public RyzostVaPDetail As String
    Public KodSkupinyVaPDetail As Integer
    Public GramuVaPDetail As Double
    Public KcZaGramVaPDetail As Double
    Public NakupVaPDetail As Double
    Public PoplatekVaPDetail As Double
    Public ProdejVaPDetail As Double
    Public DoporucenyVaPDetail As Double
    Public PocetKsKovuVaPDetail As Double

    ''' <summary>
    ''' String fields declared with Dim start as Nothing.
    ''' </summary>
    Dim zmena As String
    Dim SkupinaProZapis As String
    Dim NactenaSkupina As String
    Dim ZapisKoduSkupiny As String
    Dim PridaniPolozky As String
    Dim TextMobilu As String
    Dim NedoplatekPoplatku As Double
    ''' <summary>
    ''' In a Dim list, the final As String types every name in the list.
    ''' </summary>
    Dim vPoradku, PrSerCPre, PrZastPre, PrPozn, PrPrisPre As String
    Dim pPr, pPr1, pPr2, pPr3 As String
    ''' <summary>
    ''' All four names here are Double and start at 0.
    ''' </summary>
    Dim dPr, dPr1, dPr2, dPr3 As Double
    Dim ZGramu2, ZKcG2, ZRyzost2 As String
    Dim UctovalTisk As String
    Dim NakupTisk As Double
    Dim RabatTisk As Double
    Dim ProdejTisk As Double
    Dim ZauctovanaCastka As Double
    Dim CastakaSmlovy As Double
    Dim StaraCena As Double
    Dim NovaCena As Double
    Dim PoznZmenaCeny As String
    Dim ZauctovalVaP As String

End Class
