Imports System.Data.SqlServerCe
Public Class MaloobchodSkupiny
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As New MenuStrip
    Friend WithEvents Novy As New ToolStripMenuItem("Nový záznam")
    Friend WithEvents Z3 As New ToolStripMenuItem("Uložit")
    Friend WithEvents Zrusit As New ToolStripMenuItem("Zrušit")
    Friend WithEvents Vymazat As New ToolStripMenuItem("Vymazat")
    Friend WithEvents SkupinyDataGridView As New DataGridView
    Friend _MyDatabase_1DataSet As New GardeLor._MyDatabase_1DataSet
    Friend WithEvents MaloobchodSkupinyBindingSource As New BindingSource(_MyDatabase_1DataSet, "MaloobchodSkupiny")
    Friend MaloobchodSkupinyTableAdapter As New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkupinyTableAdapter
    Friend MaloobchodSkupinyIDBindingSource As New BindingSource(_MyDatabase_1DataSet, "MaloobchodSkupinyID")
    Friend MaloobchodSkupinyIDTableAdapter As New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkupinyIDTableAdapter

    Public Sub New()
        Text = "Maloobchod - skupiny"
        Size = New Size(500, 450)
        StartPosition = FormStartPosition.CenterScreen
        MenuStrip1.Items.AddRange(New ToolStripItem() {Novy, Z3, Zrusit, Vymazat})
        SkupinyDataGridView.Dock = DockStyle.Fill
        SkupinyDataGridView.AutoGenerateColumns = False
        SkupinyDataGridView.AllowUserToAddRows = False
        ' The ID column is read-only because Novy_Click assigns the ID.
        SkupinyDataGridView.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "ID-Skupiny", .HeaderText = "ID", .ReadOnly = True, .Width = 60})
        SkupinyDataGridView.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "Nazev", .HeaderText = "Název", .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill})
        SkupinyDataGridView.DataSource = MaloobchodSkupinyBindingSource
        Controls.Add(SkupinyDataGridView)
        Controls.Add(MenuStrip1)
        MainMenuStrip = MenuStrip1
    End Sub

    Sub NahrejSkupiny()
        Try
            ' Each load opens a new connection. If the load fails, the message is shown and the
            ' grid keeps whatever it held before.
            Me.MaloobchodSkupinyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.MaloobchodSkupinyTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodSkupiny)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub MaloobchodSkupiny_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NahrejSkupiny()
    End Sub

    Private Sub Novy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Novy.Click
        Dim ID As Integer
        Try
            Me.MaloobchodSkupinyIDTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.MaloobchodSkupinyIDTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodSkupinyID)
            ' The next ID is one more than the value read from the ID table's current row, and a
            ' null counts as 0. For example, a stored 7 gives the new row ID 8, and an empty table
            ' gives 1.
            If MaloobchodSkupinyIDBindingSource.Current("ID-Skupiny1") Is DBNull.Value Then ID = 0 Else ID = MaloobchodSkupinyIDBindingSource.Current("ID-Skupiny1")
            MaloobchodSkupinyBindingSource.AddNew()
            ' The ID is written to the row that is current after MoveLast.
            MaloobchodSkupinyBindingSource.MoveLast()
            MaloobchodSkupinyBindingSource.Current("ID-Skupiny") = ID + 1
            ' Novy stays disabled until Z3 gets past its name check or Zrusit runs, so only one
            ' new row is added per round.
            Novy.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Z3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Z3.Click
        ' EndEdit commits the grid's pending edit first, so the name check below sees what was
        ' typed. An empty name stops the save and leaves Novy disabled.
        Me.MaloobchodSkupinyBindingSource.EndEdit()
        If MaloobchodSkupinyBindingSource.Count > 0 AndAlso MaloobchodSkupinyBindingSource.Current("Nazev") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            Exit Sub
        End If
        Novy.Enabled = True
        If Me.Validate Then
            Try
                Me.MaloobchodSkupinyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
                ' Update writes the table's added, changed and removed rows in one call.
                Me.MaloobchodSkupinyTableAdapter.Update(Me._MyDatabase_1DataSet.MaloobchodSkupiny)
            Catch ex As Exception
                ' Any save error closes the form, and the pending dataset edits are lost with it.
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If
    End Sub

    Private Sub Zrusit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zrusit.Click
        ' Cancelling reloads the table from the database through NahrejSkupiny.
        NahrejSkupiny()
        Novy.Enabled = True
    End Sub

    Private Sub Vymazat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vymazat.Click
        ' RemoveCurrent only changes the dataset. The database row is deleted on the next save
        ' through Z3.
        If Me.MaloobchodSkupinyBindingSource.Count > 0 Then Me.MaloobchodSkupinyBindingSource.RemoveCurrent()
    End Sub
End Class
