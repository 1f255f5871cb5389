' Declares the state of the HlavniOkno form: designer-created grid columns, timers, menu items and
' a background worker, plus plain fields grouped under the comment headings above them. Fields
' declared WithEvents can be wired to handlers with Handles clauses anywhere in the class, while
' the others need AddHandler if their events are wanted. Every field belongs to one form instance
' except conStr2, which is Shared. Fields declared with Dim are Private, while Public and Friend
' fields can be set from outside the form. No field has an initializer, so numbers start at zero,
' Date fields at 1/1/0001, and String and object fields at Nothing until code assigns them.
Imports System.Data.SqlClient
Imports System.Net
Imports System.Drawing.Printing
Imports GardeLor._MyDatabase_1DataSetTableAdapters
Imports System.Data.SqlServerCe
Imports Ionic.Zip

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HlavniOkno
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents turns each of these fields into a property, so assigning a new column object
    ''' moves any Handles-bound handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents IDSluzbyKosikDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NazevDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PopisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KusuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CenaZaksDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CenaCelkemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents tKs As System.Windows.Forms.TextBox
    Friend WithEvents PredmetMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NazevDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KusuMal1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalSPDH As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Timer2 to Timer6 and TimerEET are Windows Forms timers, whose Tick events run on the UI
    ''' thread, so their handlers can touch controls without Invoke.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Poznamka2Zastavarna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrislusenstviZastavarna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PocetKovuZastavarna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GramuZastavarna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KcZaGramZastavarna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RyzostZastavarna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UctovalZastavrna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumProdlouzeni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    ''' <summary>
    ''' BackgroundWorker2 runs DoWork on a pool thread, so DoWork must not touch controls directly;
    ''' ProgressChanged and RunWorkerCompleted return to the UI thread when the worker is started
    ''' from it.
    ''' </summary>
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents tlProdejVaPBez As System.Windows.Forms.Button
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents TimerEET As System.Windows.Forms.Timer
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem

    ''' <summary>
    ''' Shared, so one value serves every GardeLor instance and all other code in the process.
    ''' conStr1 below belongs to each instance, and setting one leaves the other unchanged.
    ''' </summary>
    Public Shared conStr2 As String

    'Deklarace jednotlivých listů
    Public CS As String
    ''' <summary>
    ''' Class-level Dim fields are Private, so these two paths and every other Dim field below are
    ''' reachable only inside HlavniOkno.
    ''' </summary>
    Dim CestaZalohyDoJe As String
    Dim CestaZalohyDoJe2 As String
    ''' <summary>
    ''' command, connection and read are Public instance fields, so any code holding the form can
    ''' replace or close them; an SqlCeDataReader reads through its connection, so closing
    ''' connection while read is in use ends that read.
    ''' </summary>
    Public command As SqlCeCommand
    Public connection As SqlCeConnection
    Public read As SqlCeDataReader
    ''' <summary>
    ''' Because updateMe is WithEvents, WebClient events such as DownloadProgressChanged or
    ''' DownloadFileCompleted can be bound with Handles clauses.
    ''' </summary>
    Friend WithEvents updateMe As WebClient
    Public conStr1 As String
    Dim updateMi As String
    ''' <summary>
    ''' The start and end are DateTime but HodinDochazkyJe is Double, so a span between them must
    ''' become a number first; TotalHours of a span of seven and a half hours gives 7.5.
    ''' </summary>
    Dim PocatekDochazkyJe As DateTime
    Dim KonecDochazkyJe As DateTime
    Dim HodinDochazkyJe As Double
    Dim PrevodDoVaPZastavDnu As Integer
    Dim KopieSmlouvyZas As String
    Dim KopiePredmetZas As String
    Dim KopiePrislusenstviZas As String
    Dim KopiePoznamkyZas As String
    Dim KopieSerioveZas As String
    Dim KopieVIPZas As String
    Dim KopieUctovalZas As String
    Dim KopieRyzostZas As String
    ''' <summary>
    ''' Assigning a Double to one of these Integer fields under Option Strict Off rounds it with
    ''' banker's rounding, so 2.5 becomes 2.
    ''' </summary>
    Dim KopieKodSkupinyZas As Integer
    Dim KopieKodAdresareZas As Integer
    Dim KopieKovuZas As Integer
    Dim KopieDatumVykupuZas As Date
    Dim KopieZastavenoZaZas As Double
    Dim KopieProdejZas As Double
    Dim KopieGramuZas As Double
    Dim KopieKcZaGramZaZas As Double
    Dim PrevodVapSmlouva As String
    Dim PrevodVapDoklad As String
    Dim VlozitVaPSmlouva As Integer
    Dim VlozitVaPDoklad As Integer
    Dim PropadZastavDnu As Integer
    Dim DatumVyplaceni As Date
    Dim denPropadnuti As Date

    'Zastavárna Filtr
    ''' <summary>
    ''' The Zastavárna totals and FiltrPoplatekZas are String, but the matching VaP and Komise
    ''' fields are Double. Moving a value between the tabs therefore needs a conversion, and the
    ''' text keeps whatever format it was written in.
    ''' </summary>
    Public Datum As Date
    'Výkup a Prodej Filtr
    Public FiltrDatumOdVaP As String
    ''' <summary>
    ''' These filter bounds are String, unlike the Date field Datum, so they keep the text as typed
    ''' and compare as text; a day written as 10 sorts before one written as 9.
    ''' </summary>
    Public FiltrDatumDoVaP As String
    Public StavFiltruVaP As String
    ''' <summary>
    ''' These totals are Double, so summed amounts carry binary fractions; adding 0.1 ten times
    ''' gives 0.9999999999999999, not 1.
    ''' </summary>
    Public FiltrCelkemVaP As Double
    Public FiltrCelkemVaP2 As Double
    Public FiltrPoplatekVaP As Double
    Public FiltrPoplatekVaP1 As Double
    Public FiltrPoplatekVaP2 As Double
    'Komise Filtr
    Public FiltrDatumOdKomise As String
    Public FiltrDatumDoKomise As String
    Public StavFiltruKomise As String
    Public FiltrCelkemKomise As Double
    Public FiltrCelkemKomise2 As Double
    Public FiltrPoplatekKomise As Double
    Public FiltrPoplatekKomise1 As Double
    Public FiltrPoplatekKomise2 As Double


    Dim JeEAN As String
    'Malo Filtr
    Dim ZboziM As String
    Dim StavM As String
    Dim SkupinaM As String
    Dim EanM As String
    'Prodej a nakup
    Dim ProdejM As Double
    Dim ProdejMCelkem As Double
    Dim KusuM As Integer
    Dim PocetKusu As Integer
    'Maloobchod
    Dim PredmetFiltrMal As String
    Dim StavPredmetu As String
    Dim PredmetyNaDokladu As String
    Dim EanProdejMal As String
    ''' <summary>
    ''' These counts are Integer, so each is limited to about ±2.1 billion, and VB's default
    ''' overflow checking throws OverflowException when integer arithmetic exceeds that.
    ''' </summary>
    Dim KusuFiltrMal As Integer
    Dim KusuSklademMal As Integer
    Dim KusuProdejMal As Integer
    Dim PocetPolozekKosiku As Integer
    'ZvysitKusyMal
    Dim KusuTiskMal As Integer
    'Zmena Vlastností
    Dim DokladMalNastaveni As Integer
    'Zmena Vlastnosti
    Dim PredmetKopyMal As String
    Dim PoznamkaKopyMal As String
    Dim Poznamka2KopyMal As String
    Dim FaCisloKopyMal As String
    Dim StavKopyMal As String
    Dim DatumNaukuKopyMal As Date
    Dim DatumProdejeKopyMal As Date
    Dim KosKupinyKopyMal As Integer
    Dim KodDodavateleKopyMal As Integer
    ''' <summary>
    ''' The twelve Nakup and Prodej price fields in this group start at 0, so one that is read
    ''' before assignment gives a zero price rather than an error.
    ''' </summary>
    Dim NakupMalBezDPHKopyMal As Double
    Dim NakupMalDPHKopyMal As Double
    Dim NakupMalSDPHKopyMal As Double
    Dim NakupMalBezDPHcKopyMal As Double
    Dim NakupMalDPHcKopyMal As Double
    Dim NakupMalSDPHcKopyMal As Double
    Dim ProdejMalBezDPHKopyMal As Double
    Dim ProdejMalDPHKopyMal As Double
    Dim ProdejMalSPDHKopyMal As Double
    Dim ProdejMalBezDPHcKopyMal As Double
    Dim ProdejMalDPHcKopyMal As Double
    Dim ProdejMalSDPHcKopyMal As Double
    Dim DphProdejMal As Double
    'Celkove vypocty Malo
    Dim CenaNaDoklad As Double
    Dim CenaNaDokladZaJ As Double
    Dim VypocetKusu As Double
    Dim VypocetNakup As Double
    Dim VypocetProdej As Double
    Dim VypocetProdej2 As Double
    ''' <summary>
    ''' Results computed from KoeficientDPH stay unrounded until explicitly rounded;
    ''' Math.Round(0.125, 2) gives 0.12 because it defaults to banker's rounding.
    ''' </summary>
    Dim KoeficientDPH As Double
    Dim VypocetDPHMensi As Double

    'Pokladna
    Dim ZauctovanaCastka As Double
    Dim CastakaSmlovy As Double
    Dim VratitMal As Double
    Dim ZaplatitMal As Double
    Dim BankovkaMal As Double
    ''' <summary>
    ''' client is Public and not WithEvents, so other code can replace it, and its events can only
    ''' be attached with AddHandler.
    ''' </summary>
    Public client As System.Net.WebClient


    ''' <summary>
    ''' _workerThread is a plain Thread rather than a BackgroundWorker, so it raises no progress
    ''' events of its own, and any control update from it needs Invoke.
    ''' </summary>
    Private _workerThread As System.Threading.Thread
    Private _saveCanceled As Boolean
    ''' <summary>
    ''' The byte totals are Long, so sizes past Int32's 2,147,483,647 still fit; a 3 GB total would
    ''' overflow an Int32 but not these.
    ''' </summary>
    Private _totalBytesAfterCompress As Long
    Private _totalBytesBeforeCompress As Long
    Private _nFilesCompleted As Int32
    ''' <summary>
    ''' These counters are Int32, so dividing two of them with / yields a Double, while \ truncates,
    ''' for example 7 \ 2 gives 3.
    ''' </summary>
    Private _progress2MaxFactor As Int32
    Private _entriesToZip As Int32
    Private options As WorkerOptions

    'Sluzby
    Dim SluzbyNazev As String
    Dim ZboziS As String
    Dim PopisS As String
    Dim ProdejS As Double
    Dim ProdejSCelkem As Double
    Dim PocetKusu2 As Integer
    Dim IDSluzby As Integer
    Dim DokladSl As Integer

    'Kopie sluzby
    Dim KopieSNazev As String
    Dim KopieSPopis As String
    ''' <summary>
    ''' KopieSKusu is Double although PocetKusu2 is Integer, so copying a count back rounds it, and
    ''' 3.5 becomes 4.
    ''' </summary>
    Dim KopieSKusu As Double
    Dim KopieSCenaZaKs As Double
    Dim KopieSCelkem As Double
    Dim KopieSDatumP As Date
    'Tisk sluzeb
    Dim TiskSluzeb As String

End Class
