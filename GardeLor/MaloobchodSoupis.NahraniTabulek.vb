' Loads the form's dataset tables from the local SQL Server Compact file Data.sdf, reporting any
' load error in a message box instead of throwing. Two dispatchers pick one of three adapter
' queries (Fill, FillBy, FillBy1) by the text of ZStav: one fills the detail table
' MaloobchodNahled and the other the summary table MaloobchodNahledSum. Every loader first gives
' its adapter a new connection, then passes the same shared filter fields. Only the summary
' loaders call ZapisDat afterwards.
Partial Public Class MaloobchodSoupis
    Inherits System.Windows.Forms.Form

    Public Sub NahrejOpravneni()
        Try
            Me.OpravneniTableAdapter.Connection = New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DATABASE_PASSWORD")
            ' Any failure here is shown in a message box and leaves Opravneni as it was.
            Me.OpravneniTableAdapter.Fill(Me._MyDatabase_1DataSet.Opravneni)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' The comparison is exact text, so "Prodáno" selects NahrejMalB (FillBy), while an empty,
    ''' differently cased or unknown value falls through to NahrejMalA.
    ''' </summary>
    Public Sub NahrejMal()

        If ZStav.Text = "Skladem" Then
            NahrejMalA()
        ElseIf ZStav.Text = "Prodáno" Then
            NahrejMalB()
        ElseIf ZStav.Text = "Zrušeno" Then
            NahrejMalC()
        Else
            ' Unrecognised states load with the same query as "Skladem".
            NahrejMalA()
        End If


    End Sub

    Public Sub NahrejMalA()
        'Nahraj a spočítej 
        Try
            Me.MaloobchodNahledTableAdapter.Connection = New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DATABASE_PASSWORD")
            ' Fill takes the two purchase dates first. FillBy and FillBy1 take them last, so the
            ' argument order must follow each query's own signature. Wrapping the dates in
            ' Nullable always passes a value, so the date filter is never left empty.
            Me.MaloobchodNahledTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodNahled, New Nullable(Of Date)(NakupOdFiltr), New Nullable(Of Date)(NakupDoFiltr), ZboziFiltr, StavFiltr, FaCisloFiltr, UctovalFiltr, DokladFiltr, SkupinaFiltr, DodavatelFiltr)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Public Sub NahrejMalB()
        'Nahraj a spočítej 
        Try
            Me.MaloobchodNahledTableAdapter.Connection = New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DATABASE_PASSWORD")
            ' The filters are the same as in NahrejMalA, but they are passed in FillBy's order,
            ' with the dates at the end.
            Me.MaloobchodNahledTableAdapter.FillBy(Me._MyDatabase_1DataSet.MaloobchodNahled, ZboziFiltr, StavFiltr, FaCisloFiltr, UctovalFiltr, DokladFiltr, SkupinaFiltr, DodavatelFiltr, New Nullable(Of Date)(NakupOdFiltr), New Nullable(Of Date)(NakupDoFiltr))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Public Sub NahrejMalC()
        Try
            Me.MaloobchodNahledTableAdapter.Connection = New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DATABASE_PASSWORD")
            ' Chosen for "Zrušeno". Its arguments follow the same order as FillBy.
            Me.MaloobchodNahledTableAdapter.FillBy1(Me._MyDatabase_1DataSet.MaloobchodNahled, ZboziFiltr, StavFiltr, FaCisloFiltr, UctovalFiltr, DokladFiltr, SkupinaFiltr, DodavatelFiltr, New Nullable(Of Date)(NakupOdFiltr), New Nullable(Of Date)(NakupDoFiltr))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same state-to-query mapping as NahrejMal, but for the summary table. Keeping the
    ''' two mappings matched keeps the detail and summary views on the same query.
    ''' </summary>
    Public Sub NahrejMal2()

        If ZStav.Text = "Skladem" Then
            NahrejMal2A()
        ElseIf ZStav.Text = "Prodáno" Then
            NahrejMal2B()
        ElseIf ZStav.Text = "Zrušeno" Then
            NahrejMal2C()
        Else
            NahrejMal2A()
        End If

    End Sub

    Public Sub NahrejMal2A()
        'Nahraj a spočítej 
        Try
            Me.MaloobchodNahledSumTableAdapter.Connection = New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DATABASE_PASSWORD")
            Me.MaloobchodNahledSumTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodNahledSum, New Nullable(Of Date)(NakupOdFiltr), New Nullable(Of Date)(NakupDoFiltr), ZboziFiltr, StavFiltr, FaCisloFiltr, UctovalFiltr, DokladFiltr, SkupinaFiltr, DodavatelFiltr)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' This runs after the Try block, so ZapisDat is called even when the fill failed and only
        ' a message box was shown.
        ZapisDat()
    End Sub


    Public Sub NahrejMal2B()
        'Nahraj a spočítej 
        Try
            Me.MaloobchodNahledSumTableAdapter.Connection = New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DATABASE_PASSWORD")
            Me.MaloobchodNahledSumTableAdapter.FillBy(Me._MyDatabase_1DataSet.MaloobchodNahledSum, ZboziFiltr, StavFiltr, FaCisloFiltr, UctovalFiltr, DokladFiltr, SkupinaFiltr, DodavatelFiltr, New Nullable(Of Date)(NakupOdFiltr), New Nullable(Of Date)(NakupDoFiltr))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ZapisDat()
    End Sub
    Public Sub NahrejMal2C()
        Try
            Me.MaloobchodNahledSumTableAdapter.Connection = New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DATABASE_PASSWORD")
            Me.MaloobchodNahledSumTableAdapter.FillBy1(Me._MyDatabase_1DataSet.MaloobchodNahledSum, ZboziFiltr, StavFiltr, FaCisloFiltr, UctovalFiltr, DokladFiltr, SkupinaFiltr, DodavatelFiltr, New Nullable(Of Date)(NakupOdFiltr), New Nullable(Of Date)(NakupDoFiltr))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' As in the other summary loaders, ZapisDat runs whether or not FillBy1 succeeded.
        ZapisDat()
    End Sub


End Class
