' Declares part of a Windows Forms window. The constructor builds its controls through
' InitializeComponent, and Dispose releases the designer's components container before handing off
' to the base Form. The remaining declarations are its controls, its binding-source and
' table-adapter pairs, and form-level working values.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports Ionic.Zip

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MaloobchodNaskladnit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls declared below stay Nothing until InitializeComponent assigns them, so any code
    ''' that reads them must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Form is still disposed even if disposing the components
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects are
            ' left alone. The Nothing check covers a form whose designer created no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases its window handle and child controls here, so this call must
            ' run on every path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any Handles clauses on them attach when a
    ''' control is assigned to the field and detach when it is replaced or set to Nothing.
    ''' </summary>
    Friend WithEvents ChRabat As System.Windows.Forms.CheckBox
    Friend WithEvents tP3 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tP1 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tlUlozMal As System.Windows.Forms.Button
    Friend WithEvents tlNaskladnit As System.Windows.Forms.Button
    Friend WithEvents MalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents tKusuCel As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CelkemVraceno As System.Windows.Forms.TextBox
    Friend WithEvents CelkemPujceno As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents tlVymazatPolozku As System.Windows.Forms.Button
    ''' <summary>
    ''' In each BindingSource/TableAdapter pair, the adapter fills or updates a table of the typed
    ''' dataset, and the binding source exposes that table and its current row to bound controls.
    ''' </summary>
    Friend WithEvents MaloobchodDodavatele1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodDodavatele1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodDodavatele1TableAdapter
    Friend WithEvents ProPřechodMeziŘádkyPožívejteKlávesuENTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaloobchodSkupinyIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodSkupinyIDTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkupinyIDTableAdapter
    Friend WithEvents MaloobchodPredmet3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodPredmet3TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodPredmet3TableAdapter
    Friend WithEvents Maloobchod2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Maloobchod2TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.Maloobchod2TableAdapter
    Friend WithEvents IDMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumNakupuMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PredmetMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KusuMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalSDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalSDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tN2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tEan As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tlNSDPH As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents tP2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tKsC As System.Windows.Forms.TextBox
    Friend WithEvents tProdejC As System.Windows.Forms.TextBox
    Friend WithEvents tNakupC As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Dim at class level makes these fields Private to the form and keeps their values for the
    ''' form's lifetime. Each one starts at its type's default: Integer and Double at 0, String at
    ''' Nothing.
    ''' </summary>
    Dim Dod As Integer
    Dim Dod2 As Integer
    Dim CisloFakturyDod As String
    Dim CisloFakturyDodJe As String
    Dim nerobit As String
    Dim zmena As String
    Dim SkupinyZasDetail As String
    Dim PredmetZasDetail As String
    Dim EanDetail As String
    Dim IndexSkupiny As Integer
    Dim VypocetStav As String
    Dim FilterStavMal As String
    Dim ProdejniDokladC As String
    Dim FakturaC As String
    ''' <summary>
    ''' Double arithmetic is binary floating point, so a sum such as 0.1 + 0.2 yields
    ''' 0.30000000000000004 rather than exactly 0.3 unless it is rounded before display.
    ''' </summary>
    Dim VypocetKusu As Double
    Dim VypocetNakup As Double
    Dim VypocetProdej As Double
    Dim VypocetProdej2 As Double
    Dim KoeficientDPH As Double
    Dim VypocetDPHMensi As Double
    Dim VypocetProvize As Double
    ''' <summary>
    ''' An unassigned DateTime holds DateTime.MinValue, midnight of 1 January of year 1, rather than
    ''' Nothing, so code cannot tell "not set" apart from that value.
    ''' </summary>
    Dim VypocetVystaveni As DateTime
    Dim NakupMalBezDPHKopyMal As Double
    Dim NakupMalDPHKopyMal As Double
    Dim NakupMalSDPHKopyMal As Double
    Dim NakupMalBezDPHcKopyMal As Double
    Dim NakupMalDPHcKopyMal As Double
    Dim NakupMalSDPHcKopyMal As Double
    ''' <summary>
    ''' A plain Double with no WithEvents, kept separate from the ChRabat checkbox, so it holds a
    ''' value only when assigned in code.
    ''' </summary>
    Dim RabatMal As Double
    Dim ProdejMalBezDPHKopyMal As Double
    Dim ProdejMalDPHKopyMal As Double
    Dim ProdejMalSPDHKopyMal As Double
    Dim ProdejMalBezDPHcKopyMal As Double
    Dim ProdejMalDPHcKopyMal As Double
    Dim ProdejMalSDPHcKopyMal As Double
    Dim CelkemSoucetBez As Double
    Dim CelkemSoucetDPH As Double
    Dim CelkemSoucetS As Double
    Dim CelkemNakup As Double
    Dim CelkemProdej As Double
    Dim CelkemKs As Double
    Dim Nakup As Double
    Dim Prodej As Double
    Dim ks As Double
    Dim CisloFaktury As String
    Dim CelkemSDPHNakup As Double
    Dim CelkemSDPHNakup2 As Double
    Dim CelkemSDPHProdej As Double
    Dim CelkemSDPHProdej2 As Double
    Dim CelkemKsMal As Double
    Dim CelkemKsMal2 As Double
    Dim KontrolaJe As String
    Dim IDDadavateleMal As Integer
    Dim IDSkupinyMal As Integer
    Dim ZauctovanaCastka As Double
    Dim CastakaSmlovy As Double
End Class
