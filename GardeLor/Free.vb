''' <summary>
''' Fills two tables of one typed dataset from the database through two table adapters, each
''' triggered by its own toolbar button. Errors during either fill are shown in a message box and
''' not rethrown.
''' </summary>
Public Class Free

    Private Sub FillToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles FillToolStripButton.Click
        Try
            ' The seven toolbar text values are passed as raw strings, in order, as the query's
            ' parameters.
            Me.PokladnasumTableAdapter.Fill(Me._MyDatabase_1DataSet.Pokladnasum,
                                            Param1ToolStripTextBox.Text,
                                            Param2ToolStripTextBox.Text,
                                            Param3ToolStripTextBox.Text,
                                            Param4ToolStripTextBox.Text,
                                            Param5ToolStripTextBox.Text,
                                            Param6ToolStripTextBox.Text,
                                            Param7ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles FillToolStripButton1.Click
        ' The adapter's connection is replaced with a new SQL Server Compact connection on every
        ' click, outside the Try.
        VysledkyPokladnaUrokyTableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Try
            ' Two fixed strings and the two date pickers' values filter this query.
            Me.VysledkyPokladnaUrokyTableAdapter.Fill(Me._MyDatabase_1DataSet.VysledkyPokladnaUroky,
                                                      "Zastavárna",
                                                      "Poplatek za prodlouženou smlouvu.",
                                                      DatetOd.Value,
                                                      DatetDo.Value)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Nothing loads at startup, so both tables stay empty until a button is clicked.
    ''' </summary>
    Private Sub Free_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
