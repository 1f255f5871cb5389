Imports System.Threading
Imports System.Data.SqlServerCe
Imports System.ComponentModel
Imports Ionic.Zip
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.Security.Cryptography
Partial Public Class HlavniOkno
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads user groups into the shared dataset; an error is reported to the user in a message
    ''' box.
    ''' </summary>
    Public Sub NahrejSkupiny()
        Try
            ' Each call assigns a new connection to the adapter; |DataDirectory| resolves to the
            ' application's data directory.
            Me.SkupinyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.SkupinyTableAdapter.Fill(Me._MyDatabase_1DataSet.Skupiny)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads permissions the same way as the groups; a failure leaves the table as it was and is
    ''' reported in a message box.
    ''' </summary>
    Public Sub NahrejOpravneni()
        Try
            Me.OpravneniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.OpravneniTableAdapter.Fill(Me._MyDatabase_1DataSet.Opravneni)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the settings and then shows the cash-drawer balance derived from them.
    ''' </summary>
    Public Sub NahrejNastaveni()

        Try
            Me.NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.NastaveniTableAdapter.Fill(Me._MyDatabase_1DataSet.Nastaveni)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' Runs only after a successful fill; a failed fill returns before the till balance is
        ' refreshed.
        VyplnitPokladnu()
    End Sub

    Public Sub VyplnitPokladnu()
        If NastaveniBindingSource.Count > 0 Then
            Dim Naucte As Double

            ' Converting DBNull to Double throws, so an empty balance column is shown as zero
            ' instead.
            If NastaveniBindingSource.Current("ONaPokladne") Is DBNull.Value Then
                Naucte = 0
            Else
                ' The column value is converted to Double implicitly, and this method has no Try,
                ' so a non-numeric value would throw to the caller.
                Naucte = NastaveniBindingSource.Current("ONaPokladne")
            End If
            ' Zero decimal digits: a balance of 1234.6 is rounded and shown as 1,235 with the
            ' currency symbol of the current culture.
            tNaPokl1.Text = FormatCurrency(Naucte, 0)
        Else
            ' With no settings rows the balance shows zero, and the decimal digits come from the
            ' regional settings rather than being forced to zero.
            tNaPokl1.Text = FormatCurrency(0)
        End If
    End Sub

    ''' <summary>
    ''' Loads company details; a failed fill is reported in a message box.
    ''' </summary>
    Public Sub NahrejInfoFy()
        Try

            Me.InfoFyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.InfoFyTableAdapter.Fill(Me._MyDatabase_1DataSet.InfoFy)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
