' Declares the fields of the Nastaveni form: Windows Forms controls held as WithEvents fields,
' binding sources and table adapters from a typed dataset, print, page-setup and file dialogs,
' timers, a set of SQL Server Compact objects, and many class-level Double, String and DateTime
' variables. Every field lives on the form instance, so a value written to one stays until
' something overwrites it, and a routine that reads a field sees whatever an earlier call left
' there. The SqlCe connection, command and reader are Public, so code outside the form can reach
' them and replace them.
Imports System.Data.SqlServerCe
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Nastaveni
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls through Handles clauses. If one of these
    ''' fields is assigned a new object, those handlers move to the new object, and the old control
    ''' stops raising events into this form.
    ''' </summary>
    Friend WithEvents Panel165 As System.Windows.Forms.Panel
    Friend WithEvents Panel166 As System.Windows.Forms.Panel
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal held between Minimum and Maximum. Reading it into one of
    ''' the Double fields below converts it, and an out-of-range assignment to Value throws
    ''' ArgumentOutOfRangeException rather than clamping.
    ''' </summary>
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' odKom and doKom form a pair of DateTimePicker controls. Value carries the time of day as
    ''' well as the date, so a range built from the two compares full timestamps unless the time
    ''' part is removed first.
    ''' </summary>
    Friend WithEvents odKom As System.Windows.Forms.DateTimePicker
    Friend WithEvents doKom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents Panel63 As System.Windows.Forms.Panel
    Friend WithEvents Panel64 As System.Windows.Forms.Panel
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents Panel66 As System.Windows.Forms.Panel
    Friend WithEvents Panel67 As System.Windows.Forms.Panel
    Friend WithEvents Panel68 As System.Windows.Forms.Panel
    Friend WithEvents Panel69 As System.Windows.Forms.Panel
    Friend WithEvents Panel70 As System.Windows.Forms.Panel
    Friend WithEvents Panel167 As System.Windows.Forms.Panel
    Friend WithEvents Panel168 As System.Windows.Forms.Panel
    Friend WithEvents Panel169 As System.Windows.Forms.Panel
    Friend WithEvents Panel172 As System.Windows.Forms.Panel
    Friend WithEvents Panel173 As System.Windows.Forms.Panel
    Friend WithEvents Panel174 As System.Windows.Forms.Panel
    Friend WithEvents Panel175 As System.Windows.Forms.Panel
    Friend WithEvents Panel176 As System.Windows.Forms.Panel
    Friend WithEvents Panel177 As System.Windows.Forms.Panel
    Friend WithEvents Panel178 As System.Windows.Forms.Panel
    Friend WithEvents Panel179 As System.Windows.Forms.Panel
    Friend WithEvents Panel180 As System.Windows.Forms.Panel
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' doMal is a single DateTimePicker. Its Value is never empty, so it always supplies a date
    ''' even when the user has not touched it.
    ''' </summary>
    Friend WithEvents doMal As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel77 As System.Windows.Forms.Panel
    Friend WithEvents Panel78 As System.Windows.Forms.Panel
    Friend WithEvents Panel79 As System.Windows.Forms.Panel
    Friend WithEvents Panel80 As System.Windows.Forms.Panel
    Friend WithEvents Panel81 As System.Windows.Forms.Panel
    Friend WithEvents Panel82 As System.Windows.Forms.Panel
    Friend WithEvents Panel83 As System.Windows.Forms.Panel
    Friend WithEvents Panel84 As System.Windows.Forms.Panel
    Friend WithEvents Panel85 As System.Windows.Forms.Panel
    Friend WithEvents Panel86 As System.Windows.Forms.Panel
    Friend WithEvents Panel87 As System.Windows.Forms.Panel
    Friend WithEvents Panel88 As System.Windows.Forms.Panel
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Panel171 As System.Windows.Forms.Panel
    Friend WithEvents Panel181 As System.Windows.Forms.Panel
    Friend WithEvents Panel182 As System.Windows.Forms.Panel
    Friend WithEvents Panel183 As System.Windows.Forms.Panel
    Friend WithEvents Panel184 As System.Windows.Forms.Panel
    Friend WithEvents Panel185 As System.Windows.Forms.Panel
    Friend WithEvents Panel186 As System.Windows.Forms.Panel
    Friend WithEvents Panel187 As System.Windows.Forms.Panel
    Friend WithEvents Panel188 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is always a String. Any numeric use needs parsing, and Double.Parse throws on
    ''' an empty string, while Double.TryParse returns False and yields 0.
    ''' </summary>
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' These DataGridView text columns only show values. When bound, each one reads its value from
    ''' the data source through its DataPropertyName.
    ''' </summary>
    Friend WithEvents PoziceHodnoceniDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProcentHodnoceniDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The typed TableAdapter fills a table of the dataset, and the BindingSource hands that table
    ''' to DnuZastavyDataGridView. Edits made in the grid stay in memory until the adapter's Update
    ''' is called with that table.
    ''' </summary>
    Friend WithEvents DnuZastavyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DnuZastavyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.DnuZastavyTableAdapter
    Friend WithEvents DnuZastavyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' ProcentVIP is a grid column like the two above it, and its values come from the same
    ''' BindingSource the grid uses.
    ''' </summary>
    Friend WithEvents ProcentVIP As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' PrintDocument raises PrintPage once per page. It keeps printing while the handler sets
    ''' HasMorePages to True, and the preview dialog renders the document assigned to its Document
    ''' property.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog4 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument4 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Two PageSetupDialog instances are declared. Each one edits the PageSettings of the document
    ''' it is given, so changes only affect printing when that document is the one printed.
    ''' </summary>
    Friend WithEvents PageSetupDialog4 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents ZasTisk As System.Windows.Forms.Button
    ''' <summary>
    ''' P1 to P7 are plain panels, and TrackBar1 is a slider. A TrackBar Value stays between Minimum
    ''' and Maximum, and a ValueChanged event fires on each step.
    ''' </summary>
    Friend WithEvents P7 As System.Windows.Forms.Panel
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents P5 As System.Windows.Forms.Panel
    Friend WithEvents P4 As System.Windows.Forms.Panel
    Friend WithEvents P3 As System.Windows.Forms.Panel
    Friend WithEvents P2 As System.Windows.Forms.Panel
    Friend WithEvents P1 As System.Windows.Forms.Panel
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents P6 As System.Windows.Forms.Panel
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread, so its handlers can update controls
    ''' directly. Ticks arrive only while Enabled is True, and Interval is in milliseconds.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a second BindingSource and TableAdapter pair. It follows the same fill, bind and
    ''' update path as the DnuZastavy pair, against its own table.
    ''' </summary>
    Friend WithEvents VysledkyPokladnaUrokyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VysledkyPokladnaUrokyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.VysledkyPokladnaUrokyTableAdapter
    Friend WithEvents lUrP As System.Windows.Forms.Label
    Friend WithEvents txUrokSPrSmluv As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' OpenFileDialog.ShowDialog returns a DialogResult. FileName reflects the user's choice only
    ''' when that result is OK.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TabPageEET As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox49 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' eet_ano and eet_ne are CheckBoxes, not RadioButtons. Both can be checked at once, or
    ''' neither, unless a handler clears the other one.
    ''' </summary>
    Friend WithEvents eet_ano As System.Windows.Forms.CheckBox
    Friend WithEvents eet_ne As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' tHesloCrt, tEetCisloPr and tCestaEet are plain TextBoxes. Their Text is read as entered,
    ''' with no built-in validation.
    ''' </summary>
    Friend WithEvents tHesloCrt As System.Windows.Forms.TextBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents tEetCisloPr As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents tlVybratCrt As System.Windows.Forms.Button
    Friend WithEvents tCestaEet As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox50 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' dph_ano and dph_ne are another independent CheckBox pair. Nothing in the control type stops
    ''' both from being checked together.
    ''' </summary>
    Friend WithEvents dph_ano As System.Windows.Forms.CheckBox
    Friend WithEvents dph_ne As System.Windows.Forms.CheckBox
    Friend WithEvents editSidlo As System.Windows.Forms.TextBox
    Friend WithEvents Label151 As System.Windows.Forms.Label
    ''' <summary>
    ''' VB identifiers may contain non-ASCII letters, so editPSČP is a valid name. It must be typed
    ''' with that exact character wherever it is referenced.
    ''' </summary>
    Friend WithEvents editPSČP As System.Windows.Forms.TextBox
    Friend WithEvents editICP As System.Windows.Forms.TextBox
    Friend WithEvents editMestoP As System.Windows.Forms.TextBox
    Friend WithEvents editAdresaP As System.Windows.Forms.TextBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents editNazevP As System.Windows.Forms.TextBox
    Friend WithEvents editSpisZn As System.Windows.Forms.TextBox
    Friend WithEvents Label160 As System.Windows.Forms.Label

    ' definice spojení s databází
    Public conStr1 As String
    ' definice prikazu
    Public command As SqlCeCommand
    ' definice pripojeni
    Public connection As SqlCeConnection
    ' definice cteni dat
    Public read As SqlCeDataReader


    ''' <summary>
    ''' eet and platci_dph are Integers that start at 0 until something assigns them.
    ''' </summary>
    Private eet As Integer
    Private platci_dph As Integer

    ''' <summary>
    ''' PrSmlZ starts as Nothing, not an empty string. String methods called on it before it is
    ''' assigned throw NullReferenceException.
    ''' </summary>
    Private PrSmlZ As String

    ''' <summary>
    ''' myEnc is Nothing until assigned. Calling GetBytes or GetString on it earlier throws
    ''' NullReferenceException.
    ''' </summary>
    Private myEnc As Encoding

    ''' <summary>
    ''' NovyZaznamAno is a String flag that is Nothing until set. Comparing it with = treats Nothing
    ''' as equal to an empty string in VB.
    ''' </summary>
    Private NovyZaznamAno As String

    ''' <summary>
    ''' Dim at class level makes a field Private. These DateTime fields start at DateTime.MinValue,
    ''' so a range left unset starts far in the past.
    ''' </summary>
    Dim DochOD As DateTime
    Dim DochDo As DateTime
    Dim odZacatkuRoku As DateTime
    Dim DochJmeno As String
    ''' <summary>
    ''' DochHodin and DochHodinCelkem are Doubles that keep their value between calls. Summing them
    ''' again without first resetting them to 0 adds onto the previous total; for example, 8 left
    ''' from an earlier pass plus 6 gives 14.
    ''' </summary>
    Dim DochHodin As Double
    Dim DochHodinCelkem As Double
    ''' <summary>
    ''' Drok, Dmesic, Dmesic2, Dden and Dden2 are Doubles. Dividing one of them by zero gives
    ''' Infinity or NaN instead of throwing an exception.
    ''' </summary>
    Dim Drok As Double
    Dim Dmesic As Double
    Dim Dmesic2 As Double
    Dim Dden As Double
    Dim Dden2 As Double


    ''' <summary>
    ''' These String fields start as Nothing. OdKovyJe and DoKovyJe start at DateTime.MinValue.
    ''' </summary>
    Dim StavKovyJe As String
    Dim UctovalKovyJe As String
    Dim SkupinaKovyJe As String
    Dim OdKovyJe As DateTime
    Dim DoKovyJe As DateTime
    ''' <summary>
    ''' ZlatoCelkemG, Z and P are running Double totals. Amounts summed in Double pick up binary
    ''' rounding, so 0.1 plus 0.2 gives 0.30000000000000004 and needs rounding before display or
    ''' comparison.
    ''' </summary>
    Dim ZlatoCelkemG As Double
    Dim ZlatoCelkemZ As Double
    Dim ZlatoCelkemP As Double

    Dim ZlatoZCelkemG As Double
    Dim ZlatoZCelkemZ As Double
    Dim ZlatoZCelkemP As Double
    ''' <summary>
    ''' The Stribro totals mirror the Zlato ones and follow the same rule. Each one must be set back
    ''' to 0 before a fresh summation, or the previous result carries over.
    ''' </summary>
    Dim StribroCelkemG As Double
    Dim StribroCelkemZ As Double
    Dim StribroCelkemP As Double
    Dim StribroZCelkemG As Double
    Dim StribroZCelkemZ As Double
    Dim StribroZCelkemP As Double

    ''' <summary>
    ''' VysledkyStavZastavy is a String, and the four Vysledky Doubles beside it start at 0.
    ''' </summary>
    Dim VysledkyStavZastavy As String
    Dim VysledkyZZastaveno As Double
    Dim VysledkyZVraceno As Double

    Dim VysledkyZZastavenoC As Double
    Dim VysledkyZVracenoC As Double
    ''' <summary>
    ''' zastavenoKc, vykoupenoKc, polatekKc and AktivniBezDPH keep their last value on the form. Any
    ''' reader gets whatever the most recent assignment wrote.
    ''' </summary>
    Dim zastavenoKc As Double
    Dim vykoupenoKc As Double
    Dim polatekKc As Double
    Dim AktivniBezDPH As Double

    ''' <summary>
    ''' DochOd2 and DochDo2 form a second, independent date pair. Setting DochOD or DochDo does not
    ''' change them.
    ''' </summary>
    Dim DochOd2 As DateTime
    Dim DochDo2 As DateTime
    ''' <summary>
    ''' These pr fields are Doubles with a default of 0. Fields such as prPujceno and prVraceno can
    ''' be compared only after both have been assigned in the same pass.
    ''' </summary>
    Dim prPujceno As Double
    Dim prVraceno As Double
    Dim prZruseno As Double
    Dim prPrevedeno As Double
    Dim prVracenoNakup As Double

    ''' <summary>
    ''' prRadekDPH, prNavyseniGrafu and poplatekZasProdej are separate Doubles. Each starts at 0 and
    ''' is not tied to any control.
    ''' </summary>
    Dim prRadekDPH As Double
    Dim prNavyseniGrafu As Double
    Dim poplatekZasProdej As Double

    ''' <summary>
    ''' VysledkyStavVaP starts as Nothing, and the VaP Doubles beside it start at 0.
    ''' </summary>
    Dim VysledkyStavVaP As String
    Dim VysledkyVNakup As Double
    Dim VysledkyVProdej As Double
    Dim VysledkyVNakupC As Double
    Dim VysledkyVProdejC As Double

    Dim zastavenoKcVaP As Double
    Dim vykoupenoKcVaP As Double
    Dim dphVpr As Double
    Dim dphRabat As Double

    Dim polatekKcVaP As Double
    ''' <summary>
    ''' The numbered sets nakupCelkem1 to nakupCelkem3, with their prodej and poplatek partners, are
    ''' distinct fields. Writing one set leaves the others unchanged, so each total must be reset on
    ''' its own.
    ''' </summary>
    Dim nakupCelkem As Double
    Dim prodejCelkem As Double
    Dim poplatekCelkem As Double
    Dim nakupCelkem1 As Double
    Dim prodejCelkem1 As Double
    Dim poplatekCelkem1 As Double
    Dim nakupCelkem2 As Double
    Dim prodejCelkem2 As Double
    Dim poplatekCelkem2 As Double
    Dim nakupCelkem3 As Double
    Dim prodejCelkem3 As Double
    Dim poplatekCelkem3 As Double
    ''' <summary>
    ''' These Doubles also persist across calls. A difference such as prSkladem minus prProdej is
    ''' meaningful only when both were computed from the same pass, for example 500 minus 320 gives
    ''' 180.
    ''' </summary>
    Dim prVykoupeno As Double
    Dim prVykoupenoZeZ As Double
    Dim prSkladem As Double
    Dim prJenSkladem As Double
    Dim prSklademByloVaP As Double
    Dim prSkutecneSkladem As Double
    Dim prSklademZeZ As Double
    Dim prVykoupenoSkladem As Double
    Dim prProdej As Double
    Dim prProdejCelkem As Double
    Dim prProdejZeZ As Double
    Dim prProdejSkladem As Double
    Dim prJenProdej As Double
    ''' <summary>
    ''' prZakladDane, prZiskSDPH and prZiskSDPHn are Doubles. Rounding them to two places with
    ''' Math.Round uses banker's rounding by default, so 2.345 can become 2.34.
    ''' </summary>
    Dim prZakladDane As Double
    Dim prZiskSDPH As Double
    Dim prZiskSDPHn As Double

    ''' <summary>
    ''' prZrusenoVaP through prSklademZeZas are further Double fields. Each one holds its own value
    ''' independently of the similarly named fields above.
    ''' </summary>
    Dim prZrusenoVaP As Double
    Dim prProdejNakup As Double
    Dim prProdejProdej As Double
    Dim prProdejMarze As Double
    Dim prMarzeDPH As Double
    Dim prMarzeBezDPH As Double
    Dim prSklademZeZas As Double

    ''' <summary>
    ''' VysledkyStavKomise is a String, with four Komise Doubles that start at 0.
    ''' </summary>
    Dim VysledkyStavKomise As String
    Dim VysledkyKNakup As Double
    Dim VysledkyKProdej As Double
    Dim VysledkyKNakupC As Double
    Dim VysledkyKProdejC As Double

    ''' <summary>
    ''' zastavenoKcKom, vykoupenoKcKom and polatekKcKom parallel the unsuffixed fields above. They
    ''' are stored separately, so updating one set does not update the other.
    ''' </summary>
    Dim zastavenoKcKom As Double
    Dim vykoupenoKcKom As Double
    Dim polatekKcKom As Double

    ''' <summary>
    ''' These Kom fields hold separate Double values, such as prZrusKom, which start at 0 until
    ''' assigned.
    ''' </summary>
    Dim prNakupKom As Double
    Dim prProdejKom As Double
    Dim prProdejKomN As Double
    Dim prZiskKom As Double
    Dim prVracenoKomN As Double
    Dim prVracenoKomP As Double
    Dim prZrusKom As Double

    ''' <summary>
    ''' prZiskSDPHK and prZiskSDPHnK are Double fields distinct from prZiskSDPH and prZiskSDPHn.
    ''' </summary>
    Dim prZiskSDPHK As Double
    Dim prZiskSDPHnK As Double


    ''' <summary>
    ''' prNakupCelkemKom is its own field. It is not recomputed automatically from the three fields
    ''' before it; something must assign it explicitly.
    ''' </summary>
    Dim prNakupNakupKom As Double
    Dim prNakupProdejKom As Double
    Dim prNakupZrusenoKom As Double
    Dim prNakupCelkemKom As Double

    ''' <summary>
    ''' prProdejMarzeK is a Double field that starts at 0.
    ''' </summary>
    Dim prProdejMarzeK As Double

    ''' <summary>
    ''' prMarzeDPHK, prMarzeBezDPHK and prPoplatkyK are Doubles that start at 0 and keep any earlier
    ''' value between calls.
    ''' </summary>
    Dim prMarzeDPHK As Double
    Dim prMarzeBezDPHK As Double
    Dim prPoplatkyK As Double


    ''' <summary>
    ''' VysledkyStavMal is a String, with four Mal Doubles beside it.
    ''' </summary>
    Dim VysledkyStavMal As String
    Dim VysledkyMNakup As Double
    Dim VysledkyMProdej As Double
    Dim VysledkyMNakupC As Double
    Dim VysledkyMProdejC As Double

    ''' <summary>
    ''' prProdejCelkemMal is a plain field, not a computed property. Changing prProdejNakupMal or
    ''' prProdejProdejMal does not change it.
    ''' </summary>
    Dim prProdejNakupMal As Double
    Dim prProdejProdejMal As Double
    Dim prProdejCelkemMal As Double
    Dim prMarzeDPHM As Double
    Dim prMarzeBezDPHM As Double

    ''' <summary>
    ''' prNakupMal through polatekKcMal are Double fields that start at 0.
    ''' </summary>
    Dim prNakupMal As Double
    Dim prNakupMalZ As Double
    Dim prProdejMal As Double
    Dim vykoupenoKcMal As Double
    Dim polatekKcMal As Double


    ''' <summary>
    ''' HrubyZiskMal, ProdejBezDPH, prZrusMal, prZiskSDPHM and prZiskSDPHnM are Doubles that keep
    ''' their value until reassigned.
    ''' </summary>
    Dim HrubyZiskMal As Double
    Dim ProdejBezDPH As Double
    Dim prZrusMal As Double
    Dim prZiskSDPHM As Double
    Dim prZiskSDPHnM As Double
    ''' <summary>
    ''' CelVaP1 to CelVaP9 are nine separate Doubles rather than an array, so no loop can index
    ''' them. Each one must be read and reset by name.
    ''' </summary>
    Dim CelVaP1 As Double
    Dim CelVaP2 As Double
    Dim CelVaP3 As Double
    Dim CelVaP4 As Double
    Dim CelVaP5 As Double
    Dim CelVaP6 As Double
    Dim CelVaP7 As Double
    Dim CelVaP8 As Double
    Dim CelVaP9 As Double

    ''' <summary>
    ''' celZas, CelKom and CelMal come in pairs of independent Doubles that start at 0.
    ''' </summary>
    Dim celZas1 As Double
    Dim celZas2 As Double
    Dim CelKom1 As Double
    Dim CelKom2 As Double
    Dim CelMal1 As Double
    Dim CelMal2 As Double
    ''' <summary>
    ''' cisSmlZDbl holds a Double. Converting it back to Integer with CInt rounds half to even, so
    ''' 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Dim cisSmlZDbl As Double
    ''' <summary>
    ''' radekDPH, CelkemHrubyZ, CelkemHrubyZ2, CelkemDPH and radekKDPH are Doubles that persist
    ''' across calls, with the same rule about resetting to 0 before summing.
    ''' </summary>
    Dim radekDPH As Double
    Dim CelkemHrubyZ As Double
    Dim CelkemHrubyZ2 As Double
    Dim CelkemDPH As Double
    Dim radekKDPH As Double
    ''' <summary>
    ''' HrubyZisk1 to HrubyZisk4 are four separate fields. Their sum has to be formed by adding them
    ''' explicitly.
    ''' </summary>
    Dim HrubyZisk1 As Double
    Dim HrubyZisk2 As Double
    Dim HrubyZisk3 As Double
    Dim HrubyZisk4 As Double
    ''' <summary>
    ''' dphRabat1 to dphRabat4 are four separate Double fields, distinct from dphRabat, and each
    ''' starts at 0.
    ''' </summary>
    Dim dphRabat1 As Double
    Dim dphRabat2 As Double
    Dim dphRabat3 As Double
    Dim dphRabat4 As Double
    ''' <summary>
    ''' mesicfiltru is an Integer that starts at 0 until assigned.
    ''' </summary>
    Dim mesicfiltru As Integer


End Class
