Imports System.Data.SqlServerCe

Partial Public Class Nastaveni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the shared month counter forward and builds that month's range in the shared DochOD
    ''' and DochDo fields. It then loads the month's lent total, so the caller can size a bar from
    ''' VysledkyZZastaveno. The fields stay on this month after the call returns.
    ''' </summary>
    Public Sub dnuNaZacatekRokuZ1()
        Dmesic += 1
        Dden = 1
        ' The string is converted to a Date with the current culture, so day.month.year must be
        ' the local order. Each call moves one month forward; Dmesic must be 0 before the first
        ' call, and twelve calls cover January to December.
        DochOD = Dden & "." & Dmesic & "." & Drok
        Dmesic2 = Dmesic + 1
        ' December has no next month in the same year, so the end is fixed at 31.12. Otherwise the
        ' range ends the day before the next month's 1st, at 23:00. For example, March gives 1.3
        ' to 31.3 23:00.
        If Dmesic2 = 13 Then
            Dmesic2 = 12
            Dden = 31
        End If
        DochDo = Dden & "." & Dmesic2 & "." & Drok
        If Dden <> 31 Then DochDo = DochDo.AddDays(-1)
        DochDo = DochDo.AddHours(23)
        ' FiltrMesiceZ1 reads DochOD, DochDo and VysledkyStavZastavy, so the range must be built
        ' before this call and the status must already be set by the caller.
        FiltrMesiceZ1()
    End Sub

    ''' <summary>
    ''' Uses the same month stepping as dnuNaZacatekRokuZ1, but loads the returned total into
    ''' VysledkyZVraceno through FiltrMesiceZ2. For the twelfth call, Dmesic is 12 and Dmesic2
    ''' becomes 13, then 12 with Dden 31, so the range is 1.12 to 31.12 23:00.
    ''' </summary>
    Public Sub dnuNaZacatekRokuZ2()
        Dmesic += 1
        Dden = 1
        DochOD = Dden & "." & Dmesic & "." & Drok
        Dmesic2 = Dmesic + 1
        If Dmesic2 = 13 Then
            Dmesic2 = 12
            Dden = 31
        End If
        DochDo = Dden & "." & Dmesic2 & "." & Drok
        If Dden <> 31 Then DochDo = DochDo.AddDays(-1)
        DochDo = DochDo.AddHours(23)
        ' Runs the returned-contracts query for the range just built; PanelHeightVraceno reads its
        ' result next.
        FiltrMesiceZ2()
    End Sub

    ''' <summary>
    ''' Sizes whichever panel PanelNeutral points to, so the caller must assign PanelNeutral before
    ''' calling. The input is the month value that the previous dnuNaZacatekRokuZ1 call left in
    ''' VysledkyZZastaveno.
    ''' </summary>
    Public Sub PanelHeight()
        ' A zero month gets a 1-pixel bar, not the 2 the loop would give.
        If VysledkyZZastaveno = 0 Then
            PanelNeutral.Height = 1
            Exit Sub
        End If
        Dim prNS As Double
        prNS = prNavyseniGrafu
        PanelNeutral.Height = 1
        Dim prHeight As Integer = 1
        ' Height is 2 plus the whole number of steps in the value. With a step of 4000, 3000 gives
        ' 2 and 5000 gives 3. Increments stop at 110, so the final step gives at most 111.
        ' prNavyseniGrafu must be above zero, or prNS never passes the value and the loop does not
        ' end.
        While True
            If VysledkyZZastaveno < prNS Then
                prHeight += 1
                Exit While
            Else
                ' When the counter reaches 110 it stops growing, but prNS keeps rising until it
                ' passes the value. Only then does the exit branch add the final 1.
                If prHeight = 110 Then
                Else
                    prHeight += 1
                End If
            End If
            prNS += prNavyseniGrafu
        End While
        PanelNeutral.Height = prHeight
    End Sub

    ''' <summary>
    ''' Draws the lent chart as twelve pairs of calls. Each dnuNaZacatekRokuZ1 loads one month, and
    ''' the PanelHeight after it sizes that month's panel. Swapping a pair would size a panel from
    ''' the wrong month.
    ''' </summary>
    Public Sub LoadMesiceVykoupenoZastavarna()
        ' Resetting to 0 makes the first call below give January. Panels are listed in month
        ' order.
        Dmesic = 0
        Drok = NumericUpDown1.Value
        ' Status passed to NahrejZasZastaveno through FiltrMesiceZ1 for all twelve months; it
        ' stays set after this method returns.
        VysledkyStavZastavy = "%"
        dnuNaZacatekRokuZ1()
        PanelNeutral = Panel9
        PanelHeight()
        dnuNaZacatekRokuZ1()
        PanelNeutral = Panel10
        PanelHeight()
        dnuNaZacatekRokuZ1()
        PanelNeutral = Panel11
        PanelHeight()
        dnuNaZacatekRokuZ1()
        PanelNeutral = Panel13
        PanelHeight()
        dnuNaZacatekRokuZ1()
        PanelNeutral = Panel15
        PanelHeight()
        dnuNaZacatekRokuZ1()
        PanelNeutral = Panel16
        PanelHeight()
        dnuNaZacatekRokuZ1()
        PanelNeutral = Panel17
        PanelHeight()
        dnuNaZacatekRokuZ1()
        PanelNeutral = Panel18
        PanelHeight()
        dnuNaZacatekRokuZ1()
        PanelNeutral = Panel19
        PanelHeight()
        dnuNaZacatekRokuZ1()
        PanelNeutral = Panel20
        PanelHeight()
        dnuNaZacatekRokuZ1()
        PanelNeutral = Panel21
        PanelHeight()
        dnuNaZacatekRokuZ1()
        PanelNeutral = Panel22
        PanelHeight()
    End Sub

    Public Sub PanelHeightVraceno()
        If VysledkyZVraceno = 0 Then
            PanelNeutral.Height = 1
            Exit Sub
        End If
        Dim prNS As Double
        prNS = prNavyseniGrafu
        PanelNeutral.Height = 1
        Dim prHeight As Integer = 1
        While True
            If VysledkyZVraceno < prNS Then
                prHeight += 1
                Exit While
            Else
                If prHeight = 110 Then
                Else
                    prHeight += 1
                End If
            End If
            prNS += prNavyseniGrafu
        End While
        PanelNeutral.Height = prHeight
    End Sub

    ''' <summary>
    ''' Draws the returned chart in the same way, using dnuNaZacatekRokuZ2, PanelHeightVraceno and
    ''' the panels Panel1b to Panel12b. Each pair must keep its order, because the height is read
    ''' from the month just loaded.
    ''' </summary>
    Public Sub LoadMesiceVracenoZastavarna()
        Dmesic = 0
        Drok = NumericUpDown1.Value
        ' Status used by NahrejVracenoZastaveno for each month. It differs from the lent chart's
        ' status, so this assignment must come after LoadMesiceVykoupenoZastavarna has finished.
        VysledkyStavZastavy = "Ukončené%"
        dnuNaZacatekRokuZ2()
        PanelNeutral = Panel1b
        PanelHeightVraceno()
        dnuNaZacatekRokuZ2()
        PanelNeutral = Panel2b
        PanelHeightVraceno()
        dnuNaZacatekRokuZ2()
        PanelNeutral = Panel3b
        PanelHeightVraceno()
        dnuNaZacatekRokuZ2()
        PanelNeutral = Panel4b
        PanelHeightVraceno()
        dnuNaZacatekRokuZ2()
        PanelNeutral = Panel5b
        PanelHeightVraceno()
        dnuNaZacatekRokuZ2()
        PanelNeutral = Panel6b
        PanelHeightVraceno()
        dnuNaZacatekRokuZ2()
        PanelNeutral = Panel7b
        PanelHeightVraceno()
        dnuNaZacatekRokuZ2()
        PanelNeutral = Panel8b
        PanelHeightVraceno()
        dnuNaZacatekRokuZ2()
        PanelNeutral = Panel9b
        PanelHeightVraceno()
        dnuNaZacatekRokuZ2()
        PanelNeutral = Panel10b
        PanelHeightVraceno()
        dnuNaZacatekRokuZ2()
        PanelNeutral = Panel11b
        PanelHeightVraceno()
        dnuNaZacatekRokuZ2()
        PanelNeutral = Panel12b
        PanelHeightVraceno()
    End Sub

    ''' <summary>
    ''' Sets the shared range to the whole year from NumericUpDown1, shows it in both pickers, and
    ''' keeps a copy in DochOd2 and DochDo2. The start is 1.1 at midnight.
    ''' </summary>
    Public Sub DatumFiltr()
        Drok = NumericUpDown1.Value
        Dmesic = 1
        Dden = 1
        DochOD = Dden & "." & Dmesic & "." & Drok
        Dmesic = 12
        Dden = 31
        ' The whole-year end is the last second of 31.12, so the whole of that day is included.
        DochDo = Dden & "." & Dmesic & "." & Drok
        DochDo = DochDo.AddDays(1).AddSeconds(-1)
        ' Assigning the pickers from code raises their ValueChanged events; the focus check in
        ' those handlers keeps the chart reloads from running again.
        DatetOd.Value = DochOD
        DatetDo.Value = DochDo
        DochOd2 = DochOD
        DochDo2 = DochDo
    End Sub


    Public Sub PromenneZastavyZastaveno()
        ' If there are no rows, prPujceno keeps its previous value rather than becoming 0. The
        ' other Promenne methods below behave the same way.
        If ZastvarnaVysledkyBindingSource.Count > 0 Then
            ' Only the current row is read, so the query result is taken as a single total row. A
            ' result with several rows contributes just the row at the current position.
            If ZastvarnaVysledkyBindingSource.Current("ZastavenoZaZastavarna1") Is DBNull.Value Then
                prPujceno = 0
            Else
                prPujceno = ZastvarnaVysledkyBindingSource.Current("ZastavenoZaZastavarna1")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads two totals from the same returned-contracts row: the returned amount and the amount
    ''' originally lent on those contracts. celkemZastavarna subtracts the second from the first for
    ''' prRadekDPH.
    ''' </summary>
    Public Sub PromenneZastavyVraceno()
        If ZastvarnaVysledky1BindingSource.Count > 0 Then
            If ZastvarnaVysledky1BindingSource.Current("VracenoZastavarna3") Is DBNull.Value Then
                prVraceno = 0
            Else
                prVraceno = ZastvarnaVysledky1BindingSource.Current("VracenoZastavarna3")
            End If
            If ZastvarnaVysledky1BindingSource.Current("ZastavenoZaZastavarna1") Is DBNull.Value Then
                prVracenoNakup = 0
            Else
                prVracenoNakup = ZastvarnaVysledky1BindingSource.Current("ZastavenoZaZastavarna1")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the cancelled total from the row loaded by NactiZrusenoZastaveno; a DBNull sum gives
    ''' 0.
    ''' </summary>
    Public Sub PromenneZastavyZruseno()
        If ZastavrnaVysledkyZrusenoBindingSource.Count > 0 Then
            If ZastavrnaVysledkyZrusenoBindingSource.Current("ZastavenoZruseno") Is DBNull.Value Then
                prZruseno = 0
            Else
                prZruseno = ZastavrnaVysledkyZrusenoBindingSource.Current("ZastavenoZruseno")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the total transferred to VaP from the row loaded by NactiPrevedenoZastaveno, with the
    ''' same DBNull handling.
    ''' </summary>
    Public Sub PromenneZastavyPrevedeno()
        If ZastavarnaVysledkyPrevedenoBindingSource.Count > 0 Then
            If ZastavarnaVysledkyPrevedenoBindingSource.Current("ZastavenoPrevedeno") Is DBNull.Value Then
                prPrevedeno = 0
            Else
                prPrevedeno = ZastavarnaVysledkyPrevedenoBindingSource.Current("ZastavenoPrevedeno")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the fee total loaded by NactiProdlouzenoZastaveno. celkemZastavarna calls it only when
    ''' the setting is "NE".
    ''' </summary>
    Public Sub PromennePokladnyUroky()
        If VysledkyPokladnaUrokyBindingSource.Count > 0 Then
            If VysledkyPokladnaUrokyBindingSource.Current("CastkaP") Is DBNull.Value Then
                prCastkaP = 0
            Else
                prCastkaP = VysledkyPokladnaUrokyBindingSource.Current("CastkaP")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the pawnshop totals for whatever DochOD..DochDo holds, so the caller must set the
    ''' range first, through DatumFiltr or DatumFiltr2. Each load is followed at once by its
    ''' Promenne reader, because the readers take the current row of the table just filled.
    ''' </summary>
    Public Sub celkemZastavarna()
        ' Each load reads VysledkyStavZastavy, so the status must be set before its load.
        VysledkyStavZastavy = "%"
        NahrejZasZastaveno()
        PromenneZastavyZastaveno()
        ' Continues the progress sequence from the 6 set by the year and picker handlers.
        ProgressBar2.Value = 8
        VysledkyStavZastavy = "Ukončené%"
        NahrejVracenoZastaveno()
        PromenneZastavyVraceno()
        ProgressBar2.Value = 10
        VysledkyStavZastavy = "Zrušeno"
        NactiZrusenoZastaveno()
        PromenneZastavyZruseno()
        VysledkyStavZastavy = "Převedené do VaP"
        NactiPrevedenoZastaveno()
        PromenneZastavyPrevedeno()
        ' Convert.ToString turns DBNull into an empty string, so a null setting counts as anything
        ' but "NE" and the interest line is left as it was.
        Dim ZostatniNastaveni As String = Convert.ToString(NastaveniBindingSource.Current("ZOstatniNastaveni"))
        ' Only "NE" shows the interest line. With any other value this method leaves its
        ' visibility and prCastkaP unchanged.
        If ZostatniNastaveni = "NE" Then
            NactiProdlouzenoZastaveno()
            PromennePokladnyUroky()
            txUrokSPrSmluv.Visible = True
            lUrP.Visible = True
            ' FormatCurrency with 0 digits uses the current culture's currency and no decimals.
            txUrokSPrSmluv.Text = FormatCurrency(prCastkaP, 0)
        End If
        ' Returned minus lent. For example, 12000 returned and 10000 lent gives 2000.
        HrubyZisk = prVraceno - prPujceno
        ' Returned minus the pledged amount of those same returned contracts. For example, 12000
        ' minus 9000 gives a VAT line of 3000.
        prRadekDPH = prVraceno - prVracenoNakup
        txPujceno.Text = FormatCurrency(prPujceno, 0)
        txVraceno.Text = FormatCurrency(prVraceno, 0)
        txHrubyZisk.Text = FormatCurrency(HrubyZisk, 0)
        txZruseneZ.Text = FormatCurrency(prZruseno, 0)
        txPrevedeno.Text = FormatCurrency(prPrevedeno, 0)
        txRadekDPH.Text = FormatCurrency(prRadekDPH, 0)
        ' Resets the bar once every total has been written out.
        ProgressBar2.Value = 0
    End Sub

    ''' <summary>
    ''' Copies the user's picker range back into the shared fields. Both picker handlers need this,
    ''' because the monthly chart loads have just overwritten DochOD and DochDo.
    ''' </summary>
    Public Sub DatumFiltr2()
        DochOD = DatetOd.Value
        DochDo = DatetDo.Value
    End Sub

    ''' <summary>
    ''' Sets prNavyseniGrafu, the money step per pixel used by all bar-height methods. It has to run
    ''' before any chart load.
    ''' </summary>
    Public Sub NacteniPromenneGrafu()
        ' A null value is checked first, so the empty-string test and the conversion only see a
        ' real value. Null, empty, non-numeric and non-positive settings all fall back to a step
        ' of 4000.
        If NastaveniBindingSource.Current("KOstatni2Nastaveni") Is DBNull.Value Then
            prNavyseniGrafu = 4000
            Exit Sub
        End If
        If NastaveniBindingSource.Current("KOstatni2Nastaveni") = "" Then
            prNavyseniGrafu = 4000
            Exit Sub
        End If
        Dim prGraf As String = NastaveniBindingSource.Current("KOstatni2Nastaveni")
        If IsNumeric(prGraf) AndAlso CDbl(prGraf) > 0 Then
            ' The numeric string is converted to the Double field using the current culture, the
            ' same way IsNumeric tested it just above.
            prNavyseniGrafu = prGraf
        Else
            prNavyseniGrafu = 4000
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' A year change redraws both pawnshop charts for the new year, then resets the range to the
    ''' whole year and recomputes the totals. The progress bar steps through 2, 4 and 6 here, and
    ''' then 8, 10 and 0 inside celkemZastavarna.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ComboBox3.Text = ""
        ' Loads the bar step first, because every PanelHeight call divides by it.
        NacteniPromenneGrafu()
        ProgressBar2.Value = 2
        LoadMesiceVykoupenoZastavarna()
        ProgressBar2.Value = 4
        LoadMesiceVracenoZastavarna()
        ProgressBar2.Value = 6
        ' Must follow the chart loads, which leave DochOD and DochDo on December. This resets them
        ' to the whole year before the totals.
        DatumFiltr()
        celkemZastavarna()
    End Sub

    Private Sub DatetOd_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatetOd.ValueChanged
        ' Only a change made by the user (picker focused) reloads. When DatumFiltr sets the value
        ' from code, this handler does nothing, so the reloads do not run twice.
        If DatetOd.Focused = False Then
        Else
            ComboBox3.Text = ""
            ProgressBar2.Value = 2
            LoadMesiceVykoupenoZastavarna()
            ProgressBar2.Value = 4
            LoadMesiceVracenoZastavarna()
            ProgressBar2.Value = 6
            ' Runs after both chart loads because they overwrite DochOD and DochDo with monthly
            ' ranges; this restores the picker range before the totals are read.
            DatumFiltr2()
            celkemZastavarna()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors DatetOd_ValueChanged for the end picker. Only a change the user makes while the
    ''' picker has focus reloads the charts and the totals.
    ''' </summary>
    Private Sub DatetDo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatetDo.ValueChanged
        If DatetDo.Focused = False Then
        Else
            ComboBox3.Text = ""
            ProgressBar2.Value = 2
            LoadMesiceVykoupenoZastavarna()
            ProgressBar2.Value = 4
            LoadMesiceVracenoZastavarna()
            ProgressBar2.Value = 6
            DatumFiltr2()
            celkemZastavarna()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same month stepping as dnuNaZacatekRokuZ1, with the year set by loadMesiceVaP. It
    ''' loads the month's VaP figures through FiltrMesiceVaP.
    ''' </summary>
    Public Sub dnuNaZacatekRokuVaP1()
        Dmesic += 1
        Dden = 1
        DochOD = Dden & "." & Dmesic & "." & Drok
        Dmesic2 = Dmesic + 1
        If Dmesic2 = 13 Then
            Dmesic2 = 12
            Dden = 31
        End If
        DochDo = Dden & "." & Dmesic2 & "." & Drok
        If Dden <> 31 Then DochDo = DochDo.AddDays(-1)
        DochDo = DochDo.AddHours(23)
        FiltrMesiceVaP()
    End Sub

    ''' <summary>
    ''' Runs the VaP query for the current month's range and VysledkyStavVaP. It leaves the month's
    ''' purchase in VysledkyVNakup, which panelHeightVaP then reads, and the sale in
    ''' VysledkyVProdej.
    ''' </summary>
    Public Sub FiltrMesiceVaP()
        NahrejVaPNakup2()
        If VaPVysledky1BindingSource.Count > 0 Then
            ' Unlike the Promenne methods, an empty result sets both month values to 0. Only
            ' non-null values are added to the C totals, which grow across calls.
            If VaPVysledky1BindingSource.Current("NakupVaP1") Is DBNull.Value Then
                VysledkyVNakup = 0
            Else
                VysledkyVNakup = VaPVysledky1BindingSource.Current("NakupVaP1")
                VysledkyVNakupC = VysledkyVNakupC + VysledkyVNakup
            End If
            If VaPVysledky1BindingSource.Current("ProdejVaP2") Is DBNull.Value Then
                VysledkyVProdej = 0
            Else
                VysledkyVProdej = VaPVysledky1BindingSource.Current("ProdejVaP2")
                VysledkyVProdejC = VysledkyVProdejC + VysledkyVProdej
            End If
        Else
            VysledkyVNakup = 0
            VysledkyVProdej = 0
        End If
    End Sub

    ''' <summary>
    ''' Fills VaPVysledky with a new connection, using the shared range and VysledkyStavVaP.
    ''' CelkemVaP sets the status before calling it.
    ''' </summary>
    Public Sub NahrejVaPNakup()
        Try
            VaPVysledkyTableAdapter.Connection = New SqlCeConnection( _
            "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.VaPVysledkyTableAdapter.Fill(Me._MyDatabase_1DataSet.VaPVysledky, DochOD, DochDo, VysledkyStavVaP)
        Catch ex As System.Exception
            ' On any failure the message is shown and the method returns normally. The caller goes
            ' on to read whatever the table holds.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejVaPNakup2()
        Try
            ' Disposes the connection left from the previous call before assigning a new one; the
            ' VaP chart calls this once for each of the twelve months.
            VaPVysledky1TableAdapter.Connection.Dispose()
            VaPVysledky1TableAdapter.Connection = New SqlCeConnection( _
            "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ' The argument order differs between adapters and must match each query. This one
            ' takes the status first; VaPVysledky takes it last; Skladem takes the date range
            ' twice.
            Me.VaPVysledky1TableAdapter.Fill(Me._MyDatabase_1DataSet.VaPVysledky1, VysledkyStavVaP, DochOD, DochDo)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the in-stock table. The range is passed in two argument pairs because the query uses
    ''' it twice.
    ''' </summary>
    Public Sub NahrejVaPSkladem()
        Try
            VaPVysledkySklademTableAdapter.Connection = New SqlCeConnection( _
            "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.VaPVysledkySklademTableAdapter.Fill(Me._MyDatabase_1DataSet.VaPVysledkySkladem, VysledkyStavVaP, DochOD, DochDo, DochOD, DochDo)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub NahrejVaPNakupZruseno()
        Try
            VaPVysledkyZrusenoTableAdapter.Connection = New SqlCeConnection( _
            "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.VaPVysledkyZrusenoTableAdapter.Fill(Me._MyDatabase_1DataSet.VaPVysledkyZruseno, VysledkyStavVaP, DochOD, DochDo)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same stepping loop as PanelHeight, on the month purchase that FiltrMesiceVaP left
    ''' in VysledkyVNakup.
    ''' </summary>
    Public Sub panelHeightVaP()
        If VysledkyVNakup = 0 Then
            PanelNeutral.Height = 1
            Exit Sub
        End If
        Dim prNS As Double
        prNS = prNavyseniGrafu
        PanelNeutral.Height = 1
        Dim prHeight As Integer = 1
        While True
            If VysledkyVNakup < prNS Then
                prHeight += 1
                Exit While
            Else
                If prHeight = 110 Then
                Else
                    prHeight += 1
                End If
            End If
            prNS += prNavyseniGrafu
        End While
        PanelNeutral.Height = prHeight
    End Sub

    ''' <summary>
    ''' Draws the VaP chart with twelve month and panel pairs, each loaded and then sized in that
    ''' order. It does not load the bar step itself, so prNavyseniGrafu must already hold a value
    ''' from NacteniPromenneGrafu.
    ''' </summary>
    Public Sub loadMesiceVaP()
        Dmesic = 0
        ' This chart's year comes from NumericUpDown3, not NumericUpDown1.
        Drok = NumericUpDown3.Value
        ' With this status, each bar shows the NakupVaP1 column of the sold-items query, not the
        ' sale price.
        VysledkyStavVaP = "Prodáno%"
        dnuNaZacatekRokuVaP1()
        PanelNeutral = Panel32
        panelHeightVaP()
        dnuNaZacatekRokuVaP1()
        PanelNeutral = Panel34
        panelHeightVaP()
        dnuNaZacatekRokuVaP1()
        PanelNeutral = Panel35
        panelHeightVaP()
        dnuNaZacatekRokuVaP1()
        PanelNeutral = Panel36
        panelHeightVaP()
        dnuNaZacatekRokuVaP1()
        PanelNeutral = Panel37
        panelHeightVaP()
        dnuNaZacatekRokuVaP1()
        PanelNeutral = Panel38
        panelHeightVaP()
        dnuNaZacatekRokuVaP1()
        PanelNeutral = Panel39
        panelHeightVaP()
        dnuNaZacatekRokuVaP1()
        PanelNeutral = Panel40
        panelHeightVaP()
        dnuNaZacatekRokuVaP1()
        PanelNeutral = Panel41
        panelHeightVaP()
        dnuNaZacatekRokuVaP1()
        PanelNeutral = Panel42
        panelHeightVaP()
        dnuNaZacatekRokuVaP1()
        PanelNeutral = Panel43
        panelHeightVaP()
        dnuNaZacatekRokuVaP1()
        PanelNeutral = Panel44
        panelHeightVaP()
    End Sub

    ''' <summary>
    ''' If there are no rows, prSkladem keeps its previous value.
    ''' </summary>
    Public Sub PromenneVaPVykoupeno()
        If VaPVysledkyBindingSource.Count > 0 Then
            If VaPVysledkyBindingSource.Current("NakupVaP1") Is DBNull.Value Then
                prSkladem = 0
            Else
                prSkladem = VaPVysledkyBindingSource.Current("NakupVaP1")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the lent total for the current range and status. A DBNull sum or an empty result sets
    ''' the month value to 0. Only a non-null value is added to the running total
    ''' VysledkyZZastavenoC, which is not cleared here.
    ''' </summary>
    Public Sub FiltrMesiceZ1()
        NahrejZasZastaveno()
        If ZastvarnaVysledkyBindingSource.Count > 0 Then
            If ZastvarnaVysledkyBindingSource.Current("ZastavenoZaZastavarna1") Is DBNull.Value Then
                VysledkyZZastaveno = 0
            Else
                VysledkyZZastaveno = ZastvarnaVysledkyBindingSource.Current("ZastavenoZaZastavarna1")
                VysledkyZZastavenoC = VysledkyZZastavenoC + VysledkyZZastaveno
            End If
        Else
            VysledkyZZastaveno = 0
        End If
    End Sub

    ''' <summary>
    ''' Returned-contract version of FiltrMesiceZ1. It reads VracenoZastavarna3 into
    ''' VysledkyZVraceno and adds non-null values to VysledkyZVracenoC.
    ''' </summary>
    Public Sub FiltrMesiceZ2()
        NahrejVracenoZastaveno()
        If ZastvarnaVysledky1BindingSource.Count > 0 Then
            If ZastvarnaVysledky1BindingSource.Current("VracenoZastavarna3") Is DBNull.Value Then
                VysledkyZVraceno = 0
            Else
                VysledkyZVraceno = ZastvarnaVysledky1BindingSource.Current("VracenoZastavarna3")
                VysledkyZVracenoC = VysledkyZVracenoC + VysledkyZVraceno
            End If
        Else
            VysledkyZVraceno = 0
        End If
    End Sub

    ''' <summary>
    ''' Fills the lent table. This adapter takes the range first and the status last, while the
    ''' other pawnshop adapters below take the status first.
    ''' </summary>
    Public Sub NahrejZasZastaveno()
        Try
            ZastvarnaVysledkyTableAdapter.Connection.Dispose()
            ZastvarnaVysledkyTableAdapter.Connection = New SqlCeConnection( _
            "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.ZastvarnaVysledkyTableAdapter.Fill(Me._MyDatabase_1DataSet.ZastvarnaVysledky, DochOD, DochDo, VysledkyStavZastavy)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejVracenoZastaveno()
        Try
            ' Disposes the previous connection first, because this runs once per month in the
            ' returned chart and again in celkemZastavarna.
            ZastvarnaVysledky1TableAdapter.Connection.Dispose()
            ZastvarnaVysledky1TableAdapter.Connection = New SqlCeConnection( _
            "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.ZastvarnaVysledky1TableAdapter.Fill(Me._MyDatabase_1DataSet.ZastvarnaVysledky1, VysledkyStavZastavy, DochOD, DochDo)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the cancelled table, using the "Zrušeno" status that celkemZastavarna sets just before
    ''' the call.
    ''' </summary>
    Public Sub NactiZrusenoZastaveno()
        Try
            ZastavrnaVysledkyZrusenoTableAdapter.Connection = New SqlCeConnection( _
            "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.ZastavrnaVysledkyZrusenoTableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavrnaVysledkyZruseno, VysledkyStavZastavy, DochOD, DochDo)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the transferred table, using the status celkemZastavarna sets before it; the argument
    ''' order matches NactiZrusenoZastaveno.
    ''' </summary>
    Public Sub NactiPrevedenoZastaveno()
        Try
            ZastavarnaVysledkyPrevedenoTableAdapter.Connection = New SqlCeConnection( _
            "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.ZastavarnaVysledkyPrevedenoTableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavarnaVysledkyPrevedeno, VysledkyStavZastavy, DochOD, DochDo)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other pawnshop loads, this one ignores VysledkyStavZastavy. It filters by two
    ''' fixed texts plus the shared range.
    ''' </summary>
    Public Sub NactiProdlouzenoZastaveno()
        Try
            VysledkyPokladnaUrokyTableAdapter.Connection = New SqlCeConnection( _
            "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.VysledkyPokladnaUrokyTableAdapter.Fill(Me._MyDatabase_1DataSet.VysledkyPokladnaUroky, "Zastavárna", "Poplatek za prodlouženou smlouvu.", DochOD, DochDo)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' One SUM column of the loaded result row; no row or DBNull gives 0.
    ''' </summary>
    Private Function Soucet(ByVal bs As BindingSource, ByVal sloupec As String) As Double
        ' The row's value is converted to Double on return. A non-numeric column would raise an
        ' error here rather than give 0.
        If bs.Count = 0 Then Return 0
        If bs.Current(sloupec) Is DBNull.Value Then Return 0
        Return bs.Current(sloupec)
    End Function

    ''' <summary>
    ''' VAT share of a VAT-inclusive amount at the rate of the settings, e.g. 21 gives 21/121.
    ''' </summary>
    Private Function KoeficientDPH() As Double
        ' A null rate gives a factor of 0. The VAT lines then come out as 0, and the margin
        ' without VAT equals the full margin.
        If NastaveniBindingSource.Current("ODPHVetsiNastaveni") Is DBNull.Value Then Return 0
        Dim dph As Double = NastaveniBindingSource.Current("ODPHVetsiNastaveni")
        Return dph / (dph + 100)
    End Function

    ''' <summary>
    ''' Sets the VaP tab's range to the whole year from NumericUpDown3 and shows it in odVaP and
    ''' doVaP. The end is 31.12 at 23:59.
    ''' </summary>
    Public Sub DatumFiltrVaP()
        Drok = NumericUpDown3.Value
        DochOD = "1.1." & Drok
        DochDo = "31.12." & Drok
        DochDo = DochDo.AddHours(23).AddMinutes(59)
        odVaP.Value = DochOD
        doVaP.Value = DochDo
    End Sub

    ''' <summary>
    ''' Same whole-year range for the consignment tab, with the year from NumericUpDown5 and the
    ''' pickers odKom and doKom.
    ''' </summary>
    Public Sub DatumFiltrKom()
        Drok = NumericUpDown5.Value
        DochOD = "1.1." & Drok
        DochDo = "31.12." & Drok
        DochDo = DochDo.AddHours(23).AddMinutes(59)
        odKom.Value = DochOD
        doKom.Value = DochDo
    End Sub

    ''' <summary>
    ''' Same whole-year range for the retail tab, with the year from NumericUpDown6 and the pickers
    ''' odMal and doMal.
    ''' </summary>
    Public Sub DatumFiltrMal()
        Drok = NumericUpDown6.Value
        DochOD = "1.1." & Drok
        DochDo = "31.12." & Drok
        DochDo = DochDo.AddHours(23).AddMinutes(59)
        odMal.Value = DochOD
        doMal.Value = DochDo
    End Sub

    ''' <summary>
    ''' Computes the VaP totals for the shared range. Each status is assigned right before the load
    ''' that reads it, and each Soucet reads the table that load just filled. prZiskSDPH is the
    ''' margin without VAT and prZiskSDPHn is the full margin; NactiCelkem sums them separately.
    ''' </summary>
    Public Sub CelkemVaP()
        VysledkyStavVaP = "%"
        NahrejVaPNakup()
        prVykoupeno = Soucet(VaPVysledkyBindingSource, "NakupVaP1")
        VysledkyStavVaP = "Prodáno%"
        NahrejVaPNakup2()
        prProdejNakup = Soucet(VaPVysledky1BindingSource, "NakupVaP1")
        prProdejProdej = Soucet(VaPVysledky1BindingSource, "ProdejVaP2")
        VysledkyStavVaP = "Zrušeno%"
        NahrejVaPNakupZruseno()
        prZrusenoVaP = Soucet(VaPVysledkyZrusenoBindingSource, "NakupVaP1")
        ' Used goods are taxed on the margin: the VAT is the rate's share of the margin.
        prProdejMarze = prProdejProdej - prProdejNakup
        ' With a rate of 21 and a margin of 1210, the factor is 21/121, so the VAT is 210 and the
        ' margin without VAT is 1000.
        prMarzeDPH = Math.Round(prProdejMarze * KoeficientDPH(), 2)
        prMarzeBezDPH = prProdejMarze - prMarzeDPH
        prZiskSDPH = prMarzeBezDPH
        prZiskSDPHn = prProdejMarze
        txVykoupeno.Text = FormatCurrency(prVykoupeno, 0)
        txProdano.Text = FormatCurrency(prProdejProdej, 0)
        txZrusenoVaP.Text = FormatCurrency(prZrusenoVaP, 0)
        txMarzeSDPHVaP.Text = FormatCurrency(prProdejMarze, 0)
        txMarzeDPHVaP.Text = FormatCurrency(prMarzeDPH, 0)
        txMarzeBezDPHVaP.Text = FormatCurrency(prMarzeBezDPH, 0)
        txZiskSDPHVaP.Text = FormatCurrency(prZiskSDPH, 0)
        txZiskSDPHnVaP.Text = FormatCurrency(prZiskSDPHn, 0)
    End Sub

    ''' <summary>
    ''' Three adapters share one new connection. The first adapter's old connection is disposed
    ''' before it is replaced. Only the first fill uses VysledkyStavKomise; the sold and cancelled
    ''' fills use fixed statuses. If an earlier fill fails, the Catch skips the later ones.
    ''' </summary>
    Public Sub NahrejKomise()
        Try
            KomiseVysledkyTableAdapter.Connection.Dispose()
            KomiseVysledkyTableAdapter.Connection = New SqlCeConnection( _
            "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            KomiseVysledky1TableAdapter.Connection = KomiseVysledkyTableAdapter.Connection
            KomiseVysledky21TableAdapter.Connection = KomiseVysledkyTableAdapter.Connection
            Me.KomiseVysledkyTableAdapter.Fill(Me._MyDatabase_1DataSet.KomiseVysledky, VysledkyStavKomise, DochOD, DochDo)
            Me.KomiseVysledky1TableAdapter.Fill(Me._MyDatabase_1DataSet.KomiseVysledky1, "Prodáno%", DochOD, DochDo)
            Me.KomiseVysledky21TableAdapter.Fill(Me._MyDatabase_1DataSet.KomiseVysledky21, "Zrušeno%", DochOD, DochDo)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Consignment totals, computed the same way as CelkemVaP. Bought comes from the first table,
    ''' the sold purchase and sale from the second, and the cancelled purchase from the third. The
    ''' VAT is the rate's share of the margin.
    ''' </summary>
    Public Sub celkemKomise()
        VysledkyStavKomise = "%"
        NahrejKomise()
        prNakupKom = Soucet(KomiseVysledkyBindingSource, "NakupKomise1")
        prNakupProdejKom = Soucet(KomiseVysledky1BindingSource, "NakupKomise1")
        prProdejKom = Soucet(KomiseVysledky1BindingSource, "ProdejKomise2")
        prZrusKom = Soucet(KomiseVysledky21BindingSource, "NakupKomise1")
        prProdejMarzeK = prProdejKom - prNakupProdejKom
        prMarzeDPHK = Math.Round(prProdejMarzeK * KoeficientDPH(), 2)
        prMarzeBezDPHK = prProdejMarzeK - prMarzeDPHK
        prZiskSDPHK = prMarzeBezDPHK
        prZiskSDPHnK = prProdejMarzeK
        txVykoupenoK.Text = FormatCurrency(prNakupKom, 0)
        txProdanoK.Text = FormatCurrency(prProdejKom, 0)
        txZrusenoK.Text = FormatCurrency(prZrusKom, 0)
        txMarzeSDPHK.Text = FormatCurrency(prProdejMarzeK, 0)
        txMarzeDPHK.Text = FormatCurrency(prMarzeDPHK, 0)
        txMarzeBezDPHK.Text = FormatCurrency(prMarzeBezDPHK, 0)
        txZiskSDPHK.Text = FormatCurrency(prZiskSDPHK, 0)
        txZiskSDPHnK.Text = FormatCurrency(prZiskSDPHnK, 0)
    End Sub

    ''' <summary>
    ''' Retail version of NahrejKomise, with one shared connection for three fills. Here the first
    ''' adapter takes the range before the status.
    ''' </summary>
    Public Sub NahrejMaloobchod()
        Try
            MaloobchodVysledkyTableAdapter.Connection.Dispose()
            MaloobchodVysledkyTableAdapter.Connection = New SqlCeConnection( _
            "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            MaloobchodVysledky1TableAdapter.Connection = MaloobchodVysledkyTableAdapter.Connection
            MaloobchodVysledky11TableAdapter.Connection = MaloobchodVysledkyTableAdapter.Connection
            Me.MaloobchodVysledkyTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodVysledky, DochOD, DochDo, VysledkyStavMal)
            Me.MaloobchodVysledky1TableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodVysledky1, "Prodáno%", DochOD, DochDo)
            Me.MaloobchodVysledky11TableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodVysledky11, "Zrušeno%", DochOD, DochDo)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Retail totals. These columns hold amounts with VAT and separate VAT amounts, so the VAT
    ''' comes from stored values and not from KoeficientDPH. For example, sales of 12100 with 2100
    ''' VAT and a purchase of 6050 with 1050 VAT give a total of 6050, a VAT of 1050 and 5000
    ''' without VAT.
    ''' </summary>
    Public Sub celkemMal()
        VysledkyStavMal = "%"
        NahrejMaloobchod()
        prNakupMal = Soucet(MaloobchodVysledkyBindingSource, "NakupMalSDPHc2")
        prProdejNakupMal = Soucet(MaloobchodVysledky1BindingSource, "NakupMalSDPHc2")
        prProdejProdejMal = Soucet(MaloobchodVysledky1BindingSource, "ProdejMalSDPHc4")
        prZrusMal = Soucet(MaloobchodVysledky11BindingSource, "NakupMalSDPHc2")
        ' New goods: output VAT of the sales less the input VAT of their purchase.
        prProdejCelkemMal = prProdejProdejMal - prProdejNakupMal
        prMarzeDPHM = Soucet(MaloobchodVysledky1BindingSource, "ProdejMalDPHc5") - Soucet(MaloobchodVysledky1BindingSource, "NakupMalDPHc6")
        prMarzeBezDPHM = prProdejCelkemMal - prMarzeDPHM
        prZiskSDPHM = prMarzeBezDPHM
        prZiskSDPHnM = prProdejCelkemMal
        txVykoupenoM.Text = FormatCurrency(prNakupMal, 0)
        txProdanoM.Text = FormatCurrency(prProdejProdejMal, 0)
        txZrusenoM.Text = FormatCurrency(prZrusMal, 0)
        txMarzeSDPHM.Text = FormatCurrency(prProdejCelkemMal, 0)
        txMarzeDPHM.Text = FormatCurrency(prMarzeDPHM, 0)
        txMarzeBezDPHM.Text = FormatCurrency(prMarzeBezDPHM, 0)
        txZiskSDPHM.Text = FormatCurrency(prZiskSDPHM, 0)
        txZiskSDPHnM.Text = FormatCurrency(prZiskSDPHnM, 0)
    End Sub

    ''' <summary>
    ''' Bar height for one month in the steps of PanelHeight: 2 plus whole steps, at most 111.
    ''' </summary>
    Private Sub PanelHeightHodnota(ByVal hodnota As Double)
        PanelNeutral.Height = 1
        ' Int rounds down. With a step of 4000, 9000 gives 2 + 2 = 4, the same height
        ' PanelHeight's loop reaches.
        If hodnota = 0 Or prNavyseniGrafu <= 0 Then Exit Sub
        PanelNeutral.Height = Math.Min(111, 2 + Int(hodnota / prNavyseniGrafu))
    End Sub

    ''' <summary>
    ''' Draws the consignment chart. The array gives the panels in month order. Each month's range
    ''' runs from the 1st to one minute before the next month's 1st, so March ends 31.3 23:59. Each
    ''' pass refills all three consignment tables and reads the sold one. The loop leaves DochOD and
    ''' DochDo on December.
    ''' </summary>
    Public Sub loadMesiceKom()
        NacteniPromenneGrafu()
        Drok = NumericUpDown5.Value
        VysledkyStavKomise = "Prodáno%"
        Dim mesic As Integer = 0
        For Each p As Panel In New Panel() {Panel46, Panel47, Panel48, Panel49, Panel63, Panel64, Panel65, Panel66, Panel67, Panel68, Panel69, Panel70}
            mesic += 1
            DochOD = "1." & mesic & "." & Drok
            DochDo = DochOD.AddMonths(1).AddMinutes(-1)
            NahrejKomise()
            VysledkyKNakup = Soucet(KomiseVysledky1BindingSource, "NakupKomise1")
            VysledkyKProdej = Soucet(KomiseVysledky1BindingSource, "ProdejKomise2")
            PanelNeutral = p
            ' The bar shows the purchase side of sold items. VysledkyKProdej is stored but does
            ' not affect the height.
            PanelHeightHodnota(VysledkyKNakup)
        Next
    End Sub

    ''' <summary>
    ''' Retail chart, built the same way as loadMesiceKom. It uses NumericUpDown6 for the year, the
    ''' sold retail table, and the panels in month order.
    ''' </summary>
    Public Sub loadMesiceMal()
        NacteniPromenneGrafu()
        Drok = NumericUpDown6.Value
        VysledkyStavMal = "Prodáno%"
        Dim mesic As Integer = 0
        For Each p As Panel In New Panel() {Panel77, Panel78, Panel79, Panel80, Panel81, Panel82, Panel83, Panel84, Panel85, Panel86, Panel87, Panel88}
            mesic += 1
            DochOD = "1." & mesic & "." & Drok
            DochDo = DochOD.AddMonths(1).AddMinutes(-1)
            NahrejMaloobchod()
            VysledkyMNakup = Soucet(MaloobchodVysledky1BindingSource, "NakupMalSDPHc2")
            VysledkyMProdej = Soucet(MaloobchodVysledky1BindingSource, "ProdejMalSDPHc4")
            PanelNeutral = p
            PanelHeightHodnota(VysledkyMNakup)
        Next
    End Sub

    ''' <summary>
    ''' Celkem tab: the four results over DochOD..DochDo, for VAT payers and non-payers.
    ''' </summary>
    Public Sub NactiCelkem()
        celkemZastavarna()
        CelkemVaP()
        celkemKomise()
        celkemMal()
        CelkemHrubyZ = HrubyZisk + prZiskSDPH + prZiskSDPHK + prZiskSDPHM
        ' The non-payer total uses the full margins with VAT. The pawnshop profit is the same in
        ' both totals.
        CelkemHrubyZ2 = HrubyZisk + prZiskSDPHn + prZiskSDPHnK + prZiskSDPHnM
        CelkemDPH = prMarzeDPH + prMarzeDPHK + prMarzeDPHM
        txCZ.Text = FormatCurrency(HrubyZisk, 0)
        txCZdph.Text = FormatCurrency(prRadekDPH, 0)
        txCV.Text = FormatCurrency(prZiskSDPH, 0)
        txCVdph.Text = FormatCurrency(prMarzeDPH, 0)
        txCK.Text = FormatCurrency(prZiskSDPHK, 0)
        txCKdph.Text = FormatCurrency(prMarzeDPHK, 0)
        txCM.Text = FormatCurrency(prZiskSDPHM, 0)
        txCMdph.Text = FormatCurrency(prMarzeDPHM, 0)
        txC.Text = FormatCurrency(CelkemHrubyZ, 0)
        txCdph.Text = FormatCurrency(CelkemDPH, 0)
        txCZn.Text = FormatCurrency(HrubyZisk, 0)
        txCZdphn.Text = FormatCurrency(prRadekDPH, 0)
        txCVn.Text = FormatCurrency(prZiskSDPHn, 0)
        txCKn.Text = FormatCurrency(prZiskSDPHnK, 0)
        txCMn.Text = FormatCurrency(prZiskSDPHnM, 0)
        txCn.Text = FormatCurrency(CelkemHrubyZ2, 0)
    End Sub

End Class
