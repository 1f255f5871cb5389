' Designer-generated partial form class that declares the form's controls, its typed dataset with
' the paired table adapters and binding sources, its print components, and a set of class-level
' working fields. The constructor builds every control through InitializeComponent, and Dispose
' tears down the designer's component container before handing off to the base Form. The
' WithEvents fields stay Nothing until InitializeComponent assigns them, so any code touching them
' must run after construction.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MaloobchodNovy
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first because it creates and assigns all the WithEvents fields
    ''' below, and until it does they are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees MyBase.Dispose still runs if disposing the container throws, so
        ' the form's own resources are released either way.
        Try
            ' When disposing is False the call comes from finalization, where managed objects must
            ' not be touched. The Nothing check covers a form whose designer code never created a
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same disposing flag lets the base Form apply the same managed/unmanaged
            ' distinction to its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend exposes these controls to other code in the same assembly. WithEvents lets Handles
    ''' clauses bind to them, and assigning a new object to the field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents tP4 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tP3 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tP2 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tP1 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Strongly typed dataset that the binding sources and table adapters below read from and fill.
    ''' </summary>
    Friend WithEvents _MyDatabase_1DataSet As GardeLor._MyDatabase_1DataSet
    Friend WithEvents MaloobchodNovySumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodNovySumTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodNovySumTableAdapter
    ''' <summary>
    ''' TableAdapterManager coordinates saving through the individual table adapters, as opposed to
    ''' calling each adapter's update separately.
    ''' </summary>
    Friend WithEvents TableAdapterManager As GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents MaloobchodNovyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodNovyTableAdapter
    Friend WithEvents MaloobchodNovyBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Grid columns declared as fields so code can reach individual columns by name instead of by
    ''' index.
    ''' </summary>
    Friend WithEvents IDMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumNakupuMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PredmetMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KusuMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalSDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalSDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaloobchodDodavateleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodDodavateleTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodDodavateleTableAdapter
    Friend WithEvents MaloobchodSkupinyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodSkupinyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkupinyTableAdapter
    Friend WithEvents IDMal1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDMal1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.IDMal1TableAdapter
    Friend WithEvents MaloobchodPredmet2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodPredmet2TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodPredmet2TableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents NastaveniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NastaveniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter
    Friend WithEvents ChRabat As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents InfoFyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InfoFyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter
    Friend WithEvents PokladnaTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaTableAdapter
    Friend WithEvents PokladnaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDPokladny1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDPokladny1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.IDPokladny1TableAdapter
    ''' <summary>
    ''' PageSetupDialog2 and PrintPreviewDialog2 work together with PrintDocument2 for page setup
    ''' and on-screen preview before printing.
    ''' </summary>
    Friend WithEvents PageSetupDialog2 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog2 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents tlUlozMal As System.Windows.Forms.Button

    ''' <summary>
    ''' These Integer fields start at 0 and the String fields at Nothing until code assigns them, so
    ''' string reads need a Nothing check.
    ''' </summary>
    Private Dod As Integer
    Private Dod2 As Integer
    Private CisloFakturyDod As String
    Private zmena As String
    ''' <summary>
    ''' A plain Dim at class level is Private, the same access as the explicit Private fields above.
    ''' Double fields start at 0.0 and String fields at Nothing.
    ''' </summary>
    Dim VypocetStav As String
    Dim FilterStavMal As String
    Dim ProdejniDokladC As String
    Dim FakturaC As String
    Dim VypocetKusu As Double
    Dim VypocetNakup As Double
    Dim VypocetProdej As Double
    Dim VypocetProdej2 As Double
    Dim KoeficientDPH As Double
    Dim VypocetDPHMensi As Double
    Dim VypocetProvize As Double
    ''' <summary>
    ''' An unassigned Date field holds Date.MinValue (#1/1/0001#), not Nothing, so "no value" cannot
    ''' be detected with an Is Nothing test.
    ''' </summary>
    Dim VypocetVystaveni As Date
    Dim NakupMalBezDPHKopyMal As Double
    Dim NakupMalDPHKopyMal As Double
    Dim NakupMalSDPHKopyMal As Double
    Dim NakupMalBezDPHcKopyMal As Double
    Dim NakupMalDPHcKopyMal As Double
    Dim NakupMalSDPHcKopyMal As Double
    Dim RabatMal As Double


    ''' <summary>
    ''' Like the other Double fields, these start at 0.0, so arithmetic on them before assignment
    ''' silently uses zero.
    ''' </summary>
    Dim ProdejMalBezDPHKopyMal As Double
    Dim ProdejMalDPHKopyMal As Double
    Dim ProdejMalSPDHKopyMal As Double
    Dim ProdejMalBezDPHcKopyMal As Double
    Dim ProdejMalDPHcKopyMal As Double
    Dim ProdejMalSDPHcKopyMal As Double

    Dim CelkemSDPHNakup As Double
    Dim CelkemSDPHNakup2 As Double
    Dim CelkemSDPHProdej As Double
    Dim CelkemSDPHProdej2 As Double

    Dim CelkemKsMal As Double
    Dim CelkemKsMal2 As Double

    ''' <summary>
    ''' Integer fields here start at 0 and the String field at Nothing until assigned.
    ''' </summary>
    Dim KontrolaJe As String
    Dim IDDadavateleMal As Integer
    Dim IDSkupinyMal As Integer
    Dim ZauctovanaCastka As Double
    Dim CastakaSmlovy As Double

End Class
