' Declares the designer-generated half of a Windows Forms window: the constructor builds its
' controls through InitializeComponent, and Dispose releases the designer's component container
' before the base form cleans up. The WithEvents fields hold a panel, three buttons, grid text
' columns, a timer, menu items, a binding source with a typed table adapter, and printing objects.
' The fields at the end hold filter criteria and running totals for the rest of the class to
' share.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MaloobchodSoupis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any other code touches the control fields, because until
    ''' then every one of them is Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is still disposed even if disposing the component
        ' container throws.
        Try
            ' The disposing flag is False when the call comes from the finalizer, where other
            ' managed objects must not be touched. The components field stays Nothing when the
            ' designer added no components that need disposal.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form then releases its window handle and child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods handle these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents tlPrecenit As System.Windows.Forms.Button
    ''' <summary>
    ''' Each column field is a separate DataGridViewTextBoxColumn instance, so renaming or removing
    ''' one here must match every place that refers to it.
    ''' </summary>
    Friend WithEvents IDMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Poznamka2Mal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DokladMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StavMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Poznamka2MalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NazevDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumNakupuMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumProdejeMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PredmetMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KusuMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalBezDPHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalDPHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalSDPHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalBezDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalSDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalBezDPHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalDPHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalSPDHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalBezDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalSDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaCisloMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NazevDodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumZruseniMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PoznamkaMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UctovalMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZbožíSklademToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaloobchodSkladBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The adapter type comes from the project's typed dataset namespace and is paired with
    ''' MaloobchodSkladBindingSource above it.
    ''' </summary>
    Friend WithEvents MaloobchodSkladTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkladTableAdapter
    ''' <summary>
    ''' PrintDocument raises PrintPage for each page, and the preview and page setup dialogs work
    ''' against a PrintDocument.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog

    ''' <summary>
    ''' Class-level Dim fields are Private. Dates start as Date.MinValue and strings start as
    ''' Nothing until code assigns them.
    ''' </summary>
    Dim NakupOdFiltr, NakupDoFiltr As Date
    Dim ZboziFiltr, StavFiltr, FaCisloFiltr, UctovalFiltr, DokladFiltr As String
    Dim SkupinaFiltr, DodavatelFiltr As String
    Dim FiltrDatumOdVaP, FiltrDatumDoVaP As Date
    Dim StavFiltruVaP As String
    Dim TextVaP, CastkaVaP1, CastkaVaP2, Ident1VaP, Platnost2 As String
    Dim Skupina, NakupBezDPHc, NakupSDPH, ProdejSDPH As String
    ''' <summary>
    ''' These totals are Public, so other forms can read or reset them. They start at 0.
    ''' </summary>
    Public FiltrCelkemVaP, FiltrCelkemVaP2, FiltrPoplatekVaP, FiltrPoplatekVaP1, FiltrPoplatekVaP2 As Double
End Class
