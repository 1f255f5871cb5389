Imports System.Data.SqlServerCe
Imports System.Data.Sql
Imports Ionic.Zip
Imports System.Data.SqlClient
''' <summary>
''' Form that builds an encrypted trial licence key from a register number and a day count and shows
''' the result in its text boxes.
''' </summary>
Public Class generovani
    Public conStr1 As String
    Public command As SqlCeCommand
    Public connection As New SqlCeConnection
    Public read As SqlCeDataReader
    Private Sub generovani_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Sets the shared conStr1 field and returns it; NahrejNastaveni_02 depends on this field being
    ''' filled before it opens the connection.
    ''' </summary>
    Public Function SpojeniCon(ByVal conStr As String) As String

        conStr1 = "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD;Persist Security Info=True"
        Return conStr1

    End Function
    ''' <summary>
    ''' Opens the shared connection and returns an open reader over every row of Nastaveni; the
    ''' caller iterates it.
    ''' </summary>
    Public Function NahrejNastaveni_02()
        Dim code As String = ""
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)

        connection.Open()
        command = New SqlCeCommand("SELECT * FROM Nastaveni", connection)
        Dim read5 As SqlCeDataReader = command.ExecuteReader
        Return read5
    End Function
    Public Function VytvorTrialLicenci()
        Dim IDL As String
        Dim kod As String = ""
        Dim Klic As String
        Dim dnuStringEncrypt As String
        Dim decryptedstring As String
        Dim dnuString As String

        Dim datum As Date
        Dim noveDatum As Date
        Dim dnu31 As Integer
        Dim cisloPokladny As String = ""

        Dim RS As SqlCeDataReader = NahrejNastaveni_02()
        ' Each row overwrites the value, so the last row wins; with no rows cisloPokladny stays
        ' empty.
        While RS.Read

            cisloPokladny = RS("cisloPoklZ").ToString
        End While
        ' A number typed into the form takes priority over the stored one.
        If tCisloPokl.Text = "" Then
        Else
            cisloPokladny = tCisloPokl.Text
        End If
        datum = Now
        ' CInt throws if dnu holds no whole number.
        noveDatum = datum.AddDays(CInt(dnu.Text))
        dnuStringEncrypt = noveDatum.ToString("dd.MM.yyyy")


        Dim Data As New Simple3Des("YOUR_LICENCE_KEY")

        ' With register 5 this gives ":5::/dd.MM.yyyy//"; the marker pairs let betwen_string pull
        ' each field back out.
        Dim code As String = String.Concat(":", cisloPokladny, "::", "/", dnuStringEncrypt, "//")
        Dim EncryptedString = Data.EncryptData(code)
        decryptedstring = Data.DecryptData(EncryptedString)
        Klic = EncryptedString

        IDL = Data.betwen_string(decryptedstring, ":", "::")
        dnuString = Data.betwen_string(decryptedstring, "/", "//")

        Dim dateString As String = dnuString
        Dim dateValue As Date = Date.ParseExact(dateString, "dd.MM.yyyy", Nothing)

        ' Entering 30 days yields 30, because the time of day was dropped when the date was
        ' formatted.
        dnu31 = DateDiff(DateInterval.Day, Today, dateValue)


        tCisloPokl.Text = cisloPokladny
        tLic.Text = EncryptedString
        tDnu.Text = dnu31


        Return EncryptedString

    End Function
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The returned key is discarded; the form's text boxes already show it.
        VytvorTrialLicenci()
    End Sub
End Class
