' Declares the Import form's designer-managed members (grid text columns, a tab page with a panel,
' buttons and a text box, two grids) together with binding sources and typed table adapters, then
' adds class-level fields that keep state for the life of each form instance. The binding sources
' and adapters come in pairs named after the same table (DochazkaImport, DochazkaImport2,
' ZastavarnaImport2, MaloobchodSklad, ZastvarnaVysledky11). The adapter types come from the
' _MyDatabase_1DataSetTableAdapters namespace and pair with each binding source by name.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Import
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods subscribe to these members' events through Handles clauses, and
    ''' Friend makes each member reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents TypPlatbyPokladnaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CisloDokladuPokladnaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CisloSmluvPokladnaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumZaplaceniPokladnaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CastkaPokladnaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NaPokladnePokladnaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PoznamkaPokladnaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UctovalPokladnaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StavPokladnaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents DochazkaImportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DochazkaImportTableAdapter As _MyDatabase_1DataSetTableAdapters.DochazkaImportTableAdapter
    Friend WithEvents DochazkaImport2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DochazkaImport2TableAdapter As _MyDatabase_1DataSetTableAdapters.DochazkaImport2TableAdapter
    Friend WithEvents DataGridView11 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView12 As System.Windows.Forms.DataGridView
    Friend WithEvents IDDochazkyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JmenoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZacatekDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KonecDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HodinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MinutyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Declaration order has no effect in Visual Basic, so the adapter may come before its binding
    ''' source here.
    ''' </summary>
    Friend WithEvents ZastavarnaImport2TableAdapter As _MyDatabase_1DataSetTableAdapters.ZastavarnaImport2TableAdapter
    Friend WithEvents ZastavarnaImport2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents MaloobchodSkladBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodSkladTableAdapter As _MyDatabase_1DataSetTableAdapters.MaloobchodSkladTableAdapter
    Friend WithEvents ZastvarnaVysledky11BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZastvarnaVysledky11TableAdapter As _MyDatabase_1DataSetTableAdapters.ZastvarnaVysledky11TableAdapter

    ''' <summary>
    ''' Dim at class level makes these fields Private to the form. Until assigned, strings hold
    ''' Nothing and integers hold 0, so code that reads them early must handle those values.
    ''' </summary>
    Dim PrmPathExcelFile As String
    Dim cisloRadku As Integer
    Dim cisloRadkuID As Integer
    Dim KonecImportu As String
    Dim CisloSJe As String
    Dim PredmetJe As String
    Dim StavJe As String
    Dim KodAdrJe As Integer
    ''' <summary>
    ''' Both Date fields start at Date.MinValue until assigned, so comparing odDoch with doDoch
    ''' before either is set finds them equal.
    ''' </summary>
    Dim odDoch As Date
    Dim doDoch As Date

End Class
