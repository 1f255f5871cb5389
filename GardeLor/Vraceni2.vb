' Declares the controls of a Windows Forms dialog together with the fields its code keeps for the
' life of the form: a SQL Server Compact connection, command and reader, Integer day counts,
' Double amounts and percentages, and String and Date copies of record values. The constructor
' calls InitializeComponent, which builds the WithEvents controls. Dispose releases the designer's
' component container only when disposing is True, then always calls the base Dispose.
Imports System.Data.SqlServerCe



Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.Diagnostics
Imports System.Math

Imports Microsoft.VisualBasic
Imports System


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Vraceni2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws.
        Try
            ' When disposing is False, the call comes from finalization and other managed objects
            ' must not be touched; components is Nothing when no container-owned component was
            ' created.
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
    ''' WithEvents lets Handles clauses bind to these controls; assigning a new instance to a field
    ''' moves the bound handlers to that instance.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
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
    Friend WithEvents VaP3TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.VaP3TableAdapter
    Friend WithEvents VaP3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' Public, so code outside the form can set the connection string and the connection before a
    ''' query runs.
    ''' </summary>
    Public conStr1 As String
    Public command As SqlCeCommand
    ''' <summary>
    ''' The connection object exists from construction but has no connection string until one is
    ''' assigned.
    ''' </summary>
    Public connection As New SqlCeConnection()
    Public read As SqlCeDataReader
    ''' <summary>
    ''' In VB.NET every name in a Dim list shares the one As clause, so all nine of these are
    ''' Integer.
    ''' </summary>
    Dim RozdilVeDnech, RozdilDnu, UctovanoDnu, UctovanoDnuDo, UctovanoDnuPo, DnuNastaveni, DnuDoSplatnosti, KopieProdlouzeni2, KopieProdlouzeni3 As Integer

    ''' <summary>
    ''' Same rule: all seven of these are Double.
    ''' </summary>
    Dim ProcentaDo, ProcentaPo, Procenta, SoucetPoplatekPred, SoucetPoplatekPo, SoucetPoplatek, SoucetVratit As Double
    Dim UkoncitZastaveno, ChybiPoplatek, ZtrataSmluvy, CelkemZastaveno, CelkemPolplatek, CelkemVratit As Double
    Dim ZakaznikZaplati, ProveritMinPoplatek, CastakaSmlovy, ZauctovanaCastka As Double

    Dim KopieCisla2 As String
    Dim KopieDatumZastavy2 As Date
    Dim KopieDatumVyplaceni2 As Date
    Dim prDatumZaplaceni As Date

    Dim AdresarVIPJeProcent As String
    Dim PocitatVIP2 As String

    Dim PrvniProcenta, PrvniDnu As Integer

    Dim PordlouzitDnu, PordlouzitProcent, PordlouzitPoplatek, PordlouzitVratit, PordlouzitZastaveno As Double

    Dim KopiePredmet, KopieSeriove, KopiePrislusenstvi, KopiePoznamka, KopieRyzost, KopieOstatni As String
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


    Dim PrSerCPre, PrZastPre, PrPozn, PrPrisPre As String
    Dim pPr, pPr1, pPr2, pPr3 As String
    Dim dPr, dPr1, dPr2, dPr3 As Double

    Dim ZGramu2, ZKcG2, ZRyzost2 As String
    Dim DatumProdlouzeniJe As Date

    ''' <summary>
    ''' InitializeComponent must run before any code reads the control fields, which stay Nothing
    ''' until then.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
