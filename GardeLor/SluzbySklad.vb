' Windows Forms form that shows the SluzbySoupis3 rows of a local SQL Server Compact file and lets
' the user add, delete and save them. Each load or save gives the table adapter a new connection
' before filling or updating the dataset. A new row gets its ID-SluzbyS from the SluzbySoupisID
' query plus one. Saving first checks that Nazev, Produkt and Cena za ks are filled on the current
' row. The Novy item stays disabled while a new row is unsaved.
Imports System.Data.SqlServerCe
Public Class SluzbySklad
    Private NovyZaznamAno As String
    ''' <summary>
    ''' Zrusit also calls this, to reload the rows from the file.
    ''' </summary>
    Sub nahrejDodavatele()
        Try
            Me.SluzbySoupis3TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.SluzbySoupis3TableAdapter.Fill(Me._MyDatabase_1DataSet.SluzbySoupis3)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' NovyZaznam reads the current row of this table as the last ID in use.
    ''' </summary>
    Sub nahrejSluzbySoupisID()
        Try
            Me.SluzbySoupisIDTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.SluzbySoupisIDTableAdapter.Fill(Me._MyDatabase_1DataSet.SluzbySoupisID)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub SluzbySklad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nahrejDodavatele()
    End Sub

    Private Sub NovýZáznamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Novy.Click
        NovyZaznam()
    End Sub

    Sub NovyZaznam()
        Dim ID As Integer
        Try
            nahrejSluzbySoupisID()
            ' An empty result gives DBNull, so numbering starts at 1. A stored 7 gives a new ID of
            ' 8.
            If SluzbySoupisIDBindingSource.Current("ID-SluzbyS") Is DBNull.Value Then
                ID = 0
            Else
                ID = SluzbySoupisIDBindingSource.Current("ID-SluzbyS")
            End If
            SluzbySoupis3BindingSource.AddNew()
            ' Mono leaves Position on the old row after AddNew; the new row is the last.
            SluzbySoupis3BindingSource.MoveLast()
            ID = ID + 1
            SluzbySoupis3BindingSource.Current("ID-SluzbyS") = ID
            ' This allows only one pending new row. OveritAdresar and Zrusit enable the item
            ' again.
            Novy.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    Sub Ulozit()
        ' If Validate fails, nothing is written. If Update fails, the form closes and unsaved rows
        ' are lost.
        If Me.Validate Then
            Try
                Me.SluzbySoupis3TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
                ' EndEdit moves the edit in progress into the DataTable so that Update sees it.
                Me.SluzbySoupis3BindingSource.EndEdit()
                Me.SluzbySoupis3TableAdapter.Update(Me._MyDatabase_1DataSet.SluzbySoupis3)
            Catch ex As Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If
    End Sub

    Sub OveritAdresar()
        Me.SluzbySoupis3BindingSource.EndEdit()

        ' Only the current row is checked. With no rows the checks are skipped and saving still
        ' runs, so deletions get written.
        If (Me.SluzbySoupis3BindingSource.Count > 0) Then
            If SluzbySoupis3BindingSource.Current("Nazev") Is DBNull.Value Then
                MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
                Exit Sub
            End If

            If SluzbySoupis3BindingSource.Current("Produkt") Is DBNull.Value Then
                MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
                Exit Sub
            End If

            If SluzbySoupis3BindingSource.Current("Cena za ks") Is DBNull.Value Then
                MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
                Exit Sub
            End If
        End If

        Novy.Enabled = True
        Ulozit()
    End Sub

    Private Sub Z3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Z3.Click
        OveritAdresar()
    End Sub

    ''' <summary>
    ''' No Handles clause, so this runs only if it is attached elsewhere. Enter moves focus to the
    ''' save button.
    ''' </summary>
    Private Sub A3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            Z3.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub Zrusit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zrusit.Click
        nahrejDodavatele()
        Novy.Enabled = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' RemoveCurrent only marks the row in the dataset. It reaches the file on the next save.
        If Me.SluzbySoupis3BindingSource.Count > 0 Then Me.SluzbySoupis3BindingSource.RemoveCurrent()
    End Sub
End Class
