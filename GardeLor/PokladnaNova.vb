Imports System.Data.SqlServerCe

''' <summary>
''' Manual cash entry: a "Vklad" (PPD) or "Výběr" (VPD) of type "Ostatní" written into Pokladna
''' the same way ZastavarnaUkPr.ZaznamNaPokladnu does it; Pokladna is then reopened and prints it.
''' </summary>
Public Class PokladnaNova

    ''' <summary>
    ''' The adapter is given a new connection built from conStr1 before filling, and the note box is
    ''' then cleared so the form opens with no note chosen.
    ''' </summary>
    Private Sub PokladnaNova_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PokladnaPoznamkyTableAdapter.Connection = New SqlCeConnection(SpojeniCon(conStr1))
        Me.PokladnaPoznamkyTableAdapter.Fill(Me._MyDatabase_1DataSet.PokladnaPoznamky)
        cbPoznamka.Text = ""
    End Sub

    Private Sub btUlozit_Click(sender As Object, e As EventArgs) Handles btUlozit.Click
        ' Non-numeric text is refused here, so the CDbl conversion further down never receives it.
        If Not IsNumeric(tCastka.Text) Then
            MessageBox.Show("Zadejte částku!")
            tCastka.Focus()
            Exit Sub
        End If
        ' Both are called before PPD, VPD, NaPokladne and IdPokladny are read below.
        NactiPromenneNastaveni()
        NactiIdPokladny()
        ' Math.Round keeps whole units and rounds halves to the even number, so 12.5 becomes 12
        ' and 13.5 becomes 14.
        Dim castka As Double = Math.Round(CDbl(tCastka.Text))
        Dim stav As String = "Vklad"
        Dim cislo As Integer = PPD
        If rbVyber.Checked Then
            stav = "Výběr"
            ' A withdrawal is stored as a negative amount, so 500 withdrawn from a balance of 2000
            ' is written as -500 and leaves 1500.
            castka = castka * -1
            cislo = VPD
            ' Only the counter for the chosen kind is written back to the settings.
            Nastaveni.NastaveniBindingSource.Current("OVydajovyNastaveni") = VPD
        Else
            Nastaveni.NastaveniBindingSource.Current("OPrijmovyNastaveni") = PPD
        End If
        NaPokladne += castka

        ' The assignments below fill the row that NovyZaznamPokl makes current, and UlozitPokladnu
        ' saves it.
        spojeni.NovyZaznamPokl()
        Pokladna.PokladnaBindingSource.Current("ID-Pokladny") = promenne.IdPokladny
        Pokladna.PokladnaBindingSource.Current("CisloDokladuPokladna") = cislo
        Pokladna.PokladnaBindingSource.Current("CastkaPokladna") = castka
        Pokladna.PokladnaBindingSource.Current("NaPokladnePokladna") = Math.Round(NaPokladne)
        Pokladna.PokladnaBindingSource.Current("TypPlatbyPokladna") = "Ostatní"
        Pokladna.PokladnaBindingSource.Current("CisloSmluvPokladna") = ""
        Pokladna.PokladnaBindingSource.Current("DatumZaplaceniPokladna") = Now
        Pokladna.PokladnaBindingSource.Current("PoznamkaPokladna") = cbPoznamka.Text
        Pokladna.PokladnaBindingSource.Current("UctovalPokladna") = Prihlasen
        Pokladna.PokladnaBindingSource.Current("StavPokladna") = stav
        ' The settings get the same rounded balance as the register row, so both show the same
        ' figure.
        Nastaveni.NastaveniBindingSource.Current("ONaPokladne") = Math.Round(NaPokladne)
        spojeni.UlozitPokladnu()
        spojeni.UlozitNastaveni()

        ' Pokladna's Load prints the voucher of eet_class.id_pokladny when this flag is set.
        VytisknoutDokladPokladna = "ano"
        eet_class.id_pokladny = promenne.IdPokladny
        Close()
        Pokladna.Show()
    End Sub

    Private Sub PokladnaNova_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' While the print flag is set, the main window stays disabled as Pokladna opens.
        If VytisknoutDokladPokladna <> "ano" Then
            HlavniOkno.Enabled = True
            HlavniOkno.TopMost = False
        End If
    End Sub
End Class
