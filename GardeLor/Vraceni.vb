' Holds the designer-generated half of a Windows Forms form. The constructor builds the controls,
' and Dispose releases the components container before the base form's cleanup. The WithEvents
' control fields include a BindingSource and a typed table adapter. A SQL Server Compact
' connection, command and reader are shared through public fields, alongside many private working
' fields that keep their values for the form's lifetime.
Imports System.Data.SqlServerCe
Imports JADU
Imports System.Data.OleDb
Imports Ionic.Zip


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Vraceni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The WithEvents control fields have no initializers, so they stay Nothing until assigned; put
    ''' any added setup after the InitializeComponent call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the base
        ' form's own cleanup is never skipped.
        Try
            ' Managed members are released only on an explicit Dispose (disposing True), not from
            ' finalization; the Nothing check covers a form whose container was never created.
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
    ''' WithEvents lets handlers attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tCisloSmlouvy As System.Windows.Forms.TextBox
    Friend WithEvents tProdlouzeni As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tUctovano As System.Windows.Forms.TextBox
    Friend WithEvents tZaplaceno As System.Windows.Forms.TextBox
    Friend WithEvents tSplatnost As System.Windows.Forms.TextBox
    Friend WithEvents tRozdil As System.Windows.Forms.TextBox
    Friend WithEvents tVystaveni As System.Windows.Forms.TextBox
    Friend WithEvents tCenaCelkem As System.Windows.Forms.TextBox
    Friend WithEvents tCenaPoplatek As System.Windows.Forms.TextBox
    Friend WithEvents tCenaZastavni As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ChUkonceni As System.Windows.Forms.CheckBox
    Friend WithEvents VaP3BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The adapter's type comes from the GardeLor._MyDatabase_1DataSetTableAdapters namespace, so
    ''' it is bound to that typed dataset's definition.
    ''' </summary>
    Friend WithEvents VaP3TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.VaP3TableAdapter

    ''' <summary>
    ''' These four are Public, so other classes can reach them. connection is created with no
    ''' connection string, so its ConnectionString must be set before Open; conStr1 is not linked to
    ''' it here, and command and read start as Nothing.
    ''' </summary>
    Public conStr1 As String
    Public command As SqlCeCommand
    Public connection As New SqlCeConnection
    Public read As SqlCeDataReader
    ''' <summary>
    ''' Class-level Dim fields are Private in Visual Basic; these numbers start at 0 and keep values
    ''' between calls until reset.
    ''' </summary>
    Dim RozdilVeDnech As Integer
    Dim RozdilDnu As Integer
    Dim UctovanoDnu As Integer
    Dim UctovanoDnuDo As Integer
    Dim UctovanoDnuPo As Integer
    Dim DnuNastaveni As Integer
    Dim DnuDoSplatnosti As Integer
    Dim KopieProdlouzeni2 As Integer
    Dim KopieProdlouzeni3 As Integer
    Dim ProcentaDo As Double
    Dim ProcentaPo As Double
    Dim Procenta As Double
    Dim SoucetPoplatekPred As Double
    Dim SoucetPoplatekPo As Double
    Dim SoucetPoplatek As Double
    Dim SoucetVratit As Double
    Dim UkoncitZastaveno As Double
    Dim ChybiPoplatek As Double
    Dim ZtrataSmluvy As Double
    Dim CelkemZastaveno As Double
    Dim CelkemPolplatek As Double
    Dim CelkemVratit As Double
    Dim ZakaznikZaplati As Double
    Dim ProveritMinPoplatek As Double
    Dim CastakaSmlovy As Double
    Dim ZauctovanaCastka As Double

    ''' <summary>
    ''' The string starts as Nothing and the Date fields as Date.MinValue, not today's date.
    ''' </summary>
    Dim KopieCisla2 As String
    Dim KopieDatumZastavy2 As Date
    Dim KopieDatumVyplaceni2 As Date

    Dim AdresarVIPJeProcent As String
    Dim PocitatVIP2 As String
    Dim PrvniProcenta As Integer
    Dim PrvniDnu As Integer
    Dim PordlouzitDnu As Double
    Dim PordlouzitProcent As Double
    Dim PordlouzitPoplatek As Double
    Dim PordlouzitVratit As Double
    Dim PordlouzitZastaveno As Double


    ''' <summary>
    ''' String fields here start as Nothing, so use String.IsNullOrEmpty rather than comparing with
    ''' an empty string; numeric fields start at 0.
    ''' </summary>
    Dim KopiePredmet As String
    Dim KopieSeriove As String
    Dim KopiePrislusenstvi As String
    Dim KopiePoznamka As String
    Dim KopieRyzost As String
    Dim KopieOstatni As String
    Dim KopieVIP As String
    Dim KopieGramu As Double
    Dim KopieKcZaG As Double
    Dim KopieZastavenoZa As Double
    Dim KopiePoplatek As Double
    Dim KopieVraceno As Double
    Dim KopieProdej As Double
    Dim KopieKodSkupiny As Integer
    Dim KopieKodAdresare As Integer
    Dim KopieDnu As Integer

    Dim KopiePocetKovu As Integer


    Dim PrSerCPre As String
    Dim PrZastPre As String
    Dim PrPozn As String
    Dim PrPrisPre As String

    Dim pPr As String
    Dim pPr1 As String
    Dim pPr2 As String
    Dim pPr3 As String

    ''' <summary>
    ''' These Double fields start at 0.
    ''' </summary>
    Dim dPr As Double
    Dim dPr1 As Double
    Dim dPr2 As Double
    Dim dPr3 As Double

    Dim ZGramu2 As String
    Dim ZKcG2 As String

    Dim ZRyzost2 As String

End Class
