' Declares a Windows Forms dialog that pairs a binding source with a table adapter for each table
' of the typed dataset, and also holds nine check boxes and a label. It keeps state for a worker
' thread: a cancel flag, compressed and uncompressed byte totals, a count of finished files and a
' count of zip entries. The constructor builds the designed controls, and Dispose releases the
' designer's component container before the base form. Two SQL Server Compact connection and
' command pairs, a WebClient, and path, size and date fields are held for the rest of the class to
' share.
Imports System.IO
Imports System.IO.Compression
Imports System.Data.SqlServerCe
Imports Ionic.Zip '//instalovat z NuGet
Imports Ionic

Imports System.Threading ' přidaný jmenný prostor

Imports JADU

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AktualizaceDatabaze
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any control or adapter field is used, because those
    ''' fields have no initializer and stay Nothing until then.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the component
        ' container throws.
        Try
            ' Managed components are released only on an explicit Dispose, where disposing is
            ' True. The Nothing check covers a form whose designer never created a component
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
    ''' Each binding source is paired with the table adapter on the next line for the same dataset
    ''' table. WithEvents lets handlers attach to them through Handles clauses.
    ''' </summary>
    Friend WithEvents VaPImportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VaPImportTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.VaPImportTableAdapter
    Friend WithEvents KomiseImportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KomiseImportTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.KomiseImportTableAdapter
    Friend WithEvents MaloobchodImportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodImportTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodImportTableAdapter
    Friend WithEvents PokladnaImportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PokladnaImportTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaImportTableAdapter
    Friend WithEvents DochazkaImportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DochazkaImportTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.DochazkaImportTableAdapter
    Friend WithEvents ZastavarnaImportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZastavarnaImportTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaImportTableAdapter
    Friend WithEvents DnuZastavyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DnuZastavyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.DnuZastavyTableAdapter
    Friend WithEvents DochazkaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DochazkaTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.DochazkaTableAdapter
    Friend WithEvents HodnoceniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HodnoceniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.HodnoceniTableAdapter
    Friend WithEvents MaloobchodDodavateleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodDodavateleTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodDodavateleTableAdapter
    Friend WithEvents MaloobchodSkupinyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodSkupinyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkupinyTableAdapter
    Friend WithEvents PokladnaPoznamkyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PokladnaPoznamkyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaPoznamkyTableAdapter
    Friend WithEvents Sluzby1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sluzby1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.Sluzby1TableAdapter
    Friend WithEvents SluzbySoupis3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SluzbySoupis3TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.SluzbySoupis3TableAdapter
    Friend WithEvents PrehratDatabaziBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrehratDatabaziTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.PrehratDatabaziTableAdapter
    Friend WithEvents PrehratDatabazi1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrehratDatabazi1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.PrehratDatabazi1TableAdapter
    Friend WithEvents VelikostZalohyDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The nine check boxes are separate fields, so code reads each one by name rather than by
    ''' index.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ' These are the parameters to the worker thread.
    Private _workerThread As Thread
    ''' <summary>
    ''' This flag is read across threads, so it must be set before the worker is expected to stop,
    ''' and it must be cleared before a new run starts.
    ''' </summary>
    Private _saveCanceled As Boolean
    ''' <summary>
    ''' Byte totals are Int64 because three 1 GB files already total 3,221,225,472 bytes, which is
    ''' above Integer.MaxValue of 2,147,483,647.
    ''' </summary>
    Private _totalBytesAfterCompress As Int64
    Private _totalBytesBeforeCompress As Int64
    Private _nFilesCompleted As Integer
    Private _progress2MaxFactor As Integer
    Private _entriesToZip As Integer
    Private options As WorkerOptions

    ''' <summary>
    ''' A single WebClient is created together with the form, and every method of the form shares
    ''' that same instance.
    ''' </summary>
    Public client As Net.WebClient = New Net.WebClient()

    Private CestaKZaloze As String ' řetězec pro flie File
    Private CestaKZaloze2 As String ' řetězec pro flie Temp
    ''' <summary>
    ''' The sizes are held as Double, so a value derived from byte counts can keep a fractional
    ''' part.
    ''' </summary>
    Dim VelikosDatJe As Double
    Dim VelikosDatJe2 As Double
    Dim DatumZalohyJe As Date
    Dim DatumZalohyJe2 As Date

    ''' <summary>
    ''' These are two independent connection and command pairs. One pair can stay open while the
    ''' other is used.
    ''' </summary>
    Dim con As SqlCeConnection
    Dim com As SqlCeCommand

    Dim con1 As SqlCeConnection
    Dim com1 As SqlCeCommand

    Dim CestaProVse As String ' řetězec obsahující cestu do programové složky

End Class
