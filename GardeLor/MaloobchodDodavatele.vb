Imports System.Data.SqlServerCe
''' <summary>
''' Edits the supplier list in a grid bound to the MaloobchodDodavatele table of a local SQL Server
''' CE database. Loading fills the table, and Novy adds a row whose ID comes from the separate
''' MaloobchodDodavatele1 table. Z3 commits grid edits and writes every change back with the
''' adapter, Zrusit reloads from the database, and Vymazat removes the current row in memory only.
''' Each database call gets a fresh connection assigned to its adapter first.
''' </summary>
Public Class MaloobchodDodavatele
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As New MenuStrip
    Friend WithEvents Novy As New ToolStripMenuItem("Nový záznam")
    Friend WithEvents Z3 As New ToolStripMenuItem("Uložit")
    Friend WithEvents Zrusit As New ToolStripMenuItem("Zrušit")
    Friend WithEvents Vymazat As New ToolStripMenuItem("Vymazat")
    Friend WithEvents DodavateleDataGridView As New DataGridView
    Friend _MyDatabase_1DataSet As New GardeLor._MyDatabase_1DataSet
    Friend WithEvents MaloobchodDodavateleBindingSource As New BindingSource(_MyDatabase_1DataSet, "MaloobchodDodavatele")
    Friend MaloobchodDodavateleTableAdapter As New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodDodavateleTableAdapter
    ''' <summary>
    ''' This second table serves only to look up the value the next supplier ID is built from.
    ''' </summary>
    Friend MaloobchodDodavatele1BindingSource As New BindingSource(_MyDatabase_1DataSet, "MaloobchodDodavatele1")
    Friend MaloobchodDodavatele1TableAdapter As New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodDodavatele1TableAdapter

    Public Sub New()
        Text = "Maloobchod - dodavatelé"
        Size = New Size(900, 450)
        StartPosition = FormStartPosition.CenterScreen
        MenuStrip1.Items.AddRange(New ToolStripItem() {Novy, Z3, Zrusit, Vymazat})
        DodavateleDataGridView.Dock = DockStyle.Fill
        ' Only the columns added below are shown.
        DodavateleDataGridView.AutoGenerateColumns = False
        ' Turning off the grid's blank row means new suppliers come only through Novy, which sets
        ' the ID.
        DodavateleDataGridView.AllowUserToAddRows = False
        ' The ID is read-only here because Novy assigns it.
        DodavateleDataGridView.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "ID-Dod", .HeaderText = "ID", .ReadOnly = True, .Width = 60})
        DodavateleDataGridView.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "NazevDod", .HeaderText = "Název"})
        DodavateleDataGridView.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "AdresaDod", .HeaderText = "Adresa"})
        DodavateleDataGridView.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "ICODod", .HeaderText = "IČO"})
        DodavateleDataGridView.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "DICDod", .HeaderText = "DIČ"})
        DodavateleDataGridView.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "CisloUctuDod", .HeaderText = "Číslo účtu"})
        DodavateleDataGridView.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "KodBankyDod", .HeaderText = "Kód banky"})
        DodavateleDataGridView.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "BankaDod", .HeaderText = "Banka"})
        DodavateleDataGridView.DataSource = MaloobchodDodavateleBindingSource
        Controls.Add(DodavateleDataGridView)
        Controls.Add(MenuStrip1)
        MainMenuStrip = MenuStrip1
    End Sub

    Sub NahrejDodavatele()
        Try
            Me.MaloobchodDodavateleTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.MaloobchodDodavateleTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodDodavatele)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub MaloobchodDodavatele_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NahrejDodavatele()
    End Sub

    Private Sub Novy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Novy.Click
        Dim ID As Integer
        Try
            Me.MaloobchodDodavatele1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.MaloobchodDodavatele1TableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodDodavatele1)
            ' The ID is taken from the current, first row after the fill. DBNull counts as 0, so
            ' the first supplier gets ID 1. If ID-Dod1 is 7, the new row gets 8.
            If MaloobchodDodavatele1BindingSource.Current("ID-Dod1") Is DBNull.Value Then ID = 0 Else ID = MaloobchodDodavatele1BindingSource.Current("ID-Dod1")
            MaloobchodDodavateleBindingSource.AddNew()
            ' The new row is made current so the ID below is written to it.
            MaloobchodDodavateleBindingSource.MoveLast()
            MaloobchodDodavateleBindingSource.Current("ID-Dod") = ID + 1
            ' Novy stays disabled until Z3 or Zrusit, so only one new row is pending at a time.
            Novy.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Z3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Z3.Click
        Me.MaloobchodDodavateleBindingSource.EndEdit()
        ' The Count guard keeps Current from being read on an empty list. A row with no name
        ' blocks the save, and Novy stays disabled.
        If MaloobchodDodavateleBindingSource.Count > 0 AndAlso MaloobchodDodavateleBindingSource.Current("NazevDod") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            Exit Sub
        End If
        Novy.Enabled = True
        If Me.Validate Then
            Try
                Me.MaloobchodDodavateleTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
                ' Update writes inserted, edited and deleted rows, including rows removed by
                ' Vymazat since the last save.
                Me.MaloobchodDodavateleTableAdapter.Update(Me._MyDatabase_1DataSet.MaloobchodDodavatele)
            Catch ex As Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                ' On a failed write the form closes, so edits not yet saved are dropped with it.
                Me.Close()
            End Try
        End If
    End Sub

    Private Sub Zrusit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zrusit.Click
        ' Reloading refreshes the grid from the database and re-enables Novy for a new row.
        NahrejDodavatele()
        Novy.Enabled = True
    End Sub

    Private Sub Vymazat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vymazat.Click
        ' The removal stays in the dataset until Z3 calls Update.
        If Me.MaloobchodDodavateleBindingSource.Count > 0 Then Me.MaloobchodDodavateleBindingSource.RemoveCurrent()
    End Sub
End Class
