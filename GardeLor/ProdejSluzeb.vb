''' <summary>
''' Filters service records by name, description and date range and fills two dataset tables, Sluzby
''' and Sluzby2, with the results. NahrejSluzbu runs the filtered load. It is called from the
''' buttons and from each filter control when that control has focus. On activation the form loads
''' the two list tables, resets the filters and loads once, guarded by Nahrano. A SluzbySklad window
''' closing clears Nahrano so that work repeats. Closing the form sets the shared ZavritSluzby and
''' re-enables HlavniOkno.
''' </summary>
Public Class ProdejSluzeb
    Dim Dataod As Date
    Dim Datado As Date
    Dim NazevSluzby As String
    Dim PopisSluzby As String
    ''' <summary>
    ''' False means the next Activated reloads the lists and resets the filters.
    ''' </summary>
    Dim Nahrano As Boolean

    Public Sub NahrejSluzbu()

        ' Each text filter gets a trailing %, so "ab" is passed as "ab%" and an empty box as "%"
        ' alone.
        NazevSluzby = tSluzba.Text & "%"
        PopisSluzby = tPopis.Text & "%"
        Dataod = ZDatumOd.Value
        Datado = ZDatumDo.Value

        ' Each fill has its own Try, so a failure filling Sluzby still lets Sluzby2 be filled.
        Try
            SluzbyTableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            SluzbyTableAdapter.Fill(Me._MyDatabase_1DataSet.Sluzby, Dataod, Datado, NazevSluzby, PopisSluzby)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Sluzby2TableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Sluzby2TableAdapter.Fill(Me._MyDatabase_1DataSet.Sluzby2, Dataod, Datado, NazevSluzby, PopisSluzby)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' This runs each time the window regains focus, but the lists load and the filters reset only the
    ''' first time and again after a SluzbySklad window opened from here has closed.
    ''' </summary>
    Private Sub ProdejSluzeb_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Activated fires on every return of focus, so without this flag each return would wipe
        ' the user's filters.
        If Nahrano Then Exit Sub
        Nahrano = True

        SluzbySoupis1TableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        SluzbySoupis2TableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")

        Try
            SluzbySoupis1TableAdapter.Fill(Me._MyDatabase_1DataSet.SluzbySoupis1)
            SluzbySoupis2TableAdapter.Fill(Me._MyDatabase_1DataSet.SluzbySoupis2)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        tPopis.Text = ""
        tSluzba.Text = ""


        ' The default range is one year back to now. NahrejSluzbu reads these values, so they must
        ' be set before it is called.
        ZDatumOd.Value = Now.AddYears(-1)
        ZDatumDo.Value = Now()
        NahrejSluzbu()
    End Sub

    Private Sub ProdejSluzeb_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' ZavritSluzby is set to "ano", and the main window is made enabled and no longer topmost.
        ZavritSluzby = "ano"
        HlavniOkno.TopMost = False
        HlavniOkno.Enabled = True
    End Sub


    Private Sub Ostatni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub tSluzba_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tSluzba.SelectedIndexChanged
        ' Reloading only while the control has focus skips changes made from code, such as the
        ' resets, unless that control holds focus.
        If tSluzba.Focused = True Then
            NahrejSluzbu()
        End If

    End Sub

    Private Sub tPopis_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tPopis.SelectedIndexChanged
        If tPopis.Focused = True Then
            NahrejSluzbu()
        End If
    End Sub

    Private Sub ZDatumOd_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZDatumOd.ValueChanged
        If ZDatumOd.Focused = True Then
            NahrejSluzbu()
        End If
    End Sub

    Private Sub ZDatumDo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZDatumDo.ValueChanged
        If ZDatumDo.Focused = True Then
            NahrejSluzbu()
        End If
    End Sub

    Private Sub ZasFiltrovat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZasFiltrovat.Click
        NahrejSluzbu()
    End Sub

    Private Sub ZasVamazFiltr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZasVamazFiltr.Click
        tPopis.Text = ""
        tSluzba.Text = ""

        ' This is the same reset as on activation, followed by a reload.
        ZDatumOd.Value = Now.AddYears(-1)
        ZDatumDo.Value = Now()
        NahrejSluzbu()

    End Sub

    Private Sub MSeznamy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSeznamy.Click
        Dim SluzbySklad As New SluzbySklad
        ' Clearing Nahrano when SluzbySklad closes makes this form's next activation reload the
        ' lists and reset the filters.
        AddHandler SluzbySklad.FormClosed, Sub() Nahrano = False

        SluzbySklad.Show()
        SluzbySklad.Enabled = True
    End Sub
End Class
