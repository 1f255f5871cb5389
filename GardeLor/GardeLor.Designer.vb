Partial Class HlavniOkno
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.Menu1 = New System.Windows.Forms.MenuItem()
        Me.MPrihlaseni = New System.Windows.Forms.MenuItem()
        Me.MAktualizace = New System.Windows.Forms.MenuItem()
        Me.MNahratData = New System.Windows.Forms.MenuItem()
        Me.MZaloha = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.MenuAdresar = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuPokladna = New System.Windows.Forms.MenuItem()
        Me.MenuItem18 = New System.Windows.Forms.MenuItem()
        Me.MenuItem20 = New System.Windows.Forms.MenuItem()
        Me.MenuItem28 = New System.Windows.Forms.MenuItem()
        Me.MenuNastaveni = New System.Windows.Forms.MenuItem()
        Me.MenuItem23 = New System.Windows.Forms.MenuItem()
        Me.MenuItem15 = New System.Windows.Forms.MenuItem()
        Me.MenuItem16 = New System.Windows.Forms.MenuItem()
        Me.MenuItem17 = New System.Windows.Forms.MenuItem()
        Me.MenuItem19 = New System.Windows.Forms.MenuItem()
        Me.MenuItem21 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.MenuItem11 = New System.Windows.Forms.MenuItem()
        Me.MenuItem13 = New System.Windows.Forms.MenuItem()
        Me.MenuItem12 = New System.Windows.Forms.MenuItem()
        Me.MenuItem14 = New System.Windows.Forms.MenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripDatum = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripJmeno = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabForm = New System.Windows.Forms.TabControl()
        Me.TabZas = New System.Windows.Forms.TabPage()
        Me.Zastavarna1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Poznamka2Zastavarna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrislusenstviZastavarna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PocetKovuZastavarna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GramuZastavarna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KcZaGramZastavarna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RyzostZastavarna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UctovalZastavrna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumProdlouzeni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZastavarnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ZasFiltrovat = New System.Windows.Forms.Button()
        Me.ZasTisk = New System.Windows.Forms.Button()
        Me.ZDatumOd = New System.Windows.Forms.DateTimePicker()
        Me.ZDatumDo = New System.Windows.Forms.DateTimePicker()
        Me.ZObdobi = New System.Windows.Forms.ComboBox()
        Me.ZUctoval = New System.Windows.Forms.ComboBox()
        Me.OpravneniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZStav = New System.Windows.Forms.ComboBox()
        Me.ZVIP = New System.Windows.Forms.ComboBox()
        Me.ZSkupina = New System.Windows.Forms.ComboBox()
        Me.SkupinyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tSum2 = New System.Windows.Forms.TextBox()
        Me.tSum = New System.Windows.Forms.TextBox()
        Me.ZasVamazFiltr = New System.Windows.Forms.Button()
        Me.ZPrijmeni = New System.Windows.Forms.TextBox()
        Me.ZRC = New System.Windows.Forms.TextBox()
        Me.ZPredmet = New System.Windows.Forms.TextBox()
        Me.ZSmluva = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.webSearch = New System.Windows.Forms.Button()
        Me.tlNahledZastavy = New System.Windows.Forms.Button()
        Me.txPredmet = New System.Windows.Forms.TextBox()
        Me.tlNovaZastava = New System.Windows.Forms.Button()
        Me.tlKopieZastavy = New System.Windows.Forms.Button()
        Me.tlVraceniZastay = New System.Windows.Forms.Button()
        Me.TabVaP = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DokladVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SmlouvaVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StavVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrijmeniAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JmenoAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumVykupuVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumProdejeVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PredmetVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RabatVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SkupinyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UctovalVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SmlouvaPrevodVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumPrevoduVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumZruseniVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumReklamaceVaP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PoznamkaVaPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.tlProdejVaPBez = New System.Windows.Forms.Button()
        Me.tlRozdelit = New System.Windows.Forms.Button()
        Me.tlVraceniVaP = New System.Windows.Forms.Button()
        Me.tlReklamovatVaP = New System.Windows.Forms.Button()
        Me.tlNahledVaP = New System.Windows.Forms.Button()
        Me.tlProdejVaP = New System.Windows.Forms.Button()
        Me.tlNovaVaP = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.VaPFiltrovat = New System.Windows.Forms.Button()
        Me.VaPTisk = New System.Windows.Forms.Button()
        Me.VDatumOd = New System.Windows.Forms.DateTimePicker()
        Me.VDatumDo = New System.Windows.Forms.DateTimePicker()
        Me.VObdobi = New System.Windows.Forms.ComboBox()
        Me.VUctoval = New System.Windows.Forms.ComboBox()
        Me.VStav = New System.Windows.Forms.ComboBox()
        Me.VVIP = New System.Windows.Forms.ComboBox()
        Me.VSkupina = New System.Windows.Forms.ComboBox()
        Me.VtSum2 = New System.Windows.Forms.TextBox()
        Me.VtSum = New System.Windows.Forms.TextBox()
        Me.VaPVamazFiltr = New System.Windows.Forms.Button()
        Me.VPrijmeni = New System.Windows.Forms.TextBox()
        Me.VRC = New System.Windows.Forms.TextBox()
        Me.VPredmet = New System.Windows.Forms.TextBox()
        Me.VSmluva = New System.Windows.Forms.TextBox()
        Me.TabK = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.IDKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DokladKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SmlouvaKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StavKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumProdejeKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumVyplaceniKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PredmetKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SkupinyDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RabatKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrijmeniAdresarDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JmenoAdresarDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DadumZruseniKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumReklamaceKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumPrevoduKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PoznamkaKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GramuKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KcZaGramKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RyzostKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UctovalKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DnuKomiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KomiseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.tlVraceniKomise = New System.Windows.Forms.Button()
        Me.tlReklamovatKomise = New System.Windows.Forms.Button()
        Me.tlNahledKomise = New System.Windows.Forms.Button()
        Me.tlProdejKomise = New System.Windows.Forms.Button()
        Me.tlNovaKomise = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.KomiseFiltrovat = New System.Windows.Forms.Button()
        Me.KomiseTisk = New System.Windows.Forms.Button()
        Me.KDatumOd = New System.Windows.Forms.DateTimePicker()
        Me.KDatumDo = New System.Windows.Forms.DateTimePicker()
        Me.KObdobi = New System.Windows.Forms.ComboBox()
        Me.KUctoval = New System.Windows.Forms.ComboBox()
        Me.KStav = New System.Windows.Forms.ComboBox()
        Me.KVIP = New System.Windows.Forms.ComboBox()
        Me.KSkupina = New System.Windows.Forms.ComboBox()
        Me.KtSum2 = New System.Windows.Forms.TextBox()
        Me.KtSum = New System.Windows.Forms.TextBox()
        Me.KomiseVamazFiltr = New System.Windows.Forms.Button()
        Me.KPrijmeni = New System.Windows.Forms.TextBox()
        Me.KRC = New System.Windows.Forms.TextBox()
        Me.KPredmet = New System.Windows.Forms.TextBox()
        Me.KSmluva = New System.Windows.Forms.TextBox()
        Me.TabNMal = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.tlZrusit = New System.Windows.Forms.Button()
        Me.t0 = New System.Windows.Forms.Button()
        Me.t2000 = New System.Windows.Forms.Button()
        Me.tVratit = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tl200 = New System.Windows.Forms.Button()
        Me.tl500 = New System.Windows.Forms.Button()
        Me.tl1000 = New System.Windows.Forms.Button()
        Me.tl50 = New System.Windows.Forms.Button()
        Me.tl100 = New System.Windows.Forms.Button()
        Me.ChDokladMal = New System.Windows.Forms.CheckBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.tZaplatitMal = New System.Windows.Forms.TextBox()
        Me.MaloobchodKosik1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProdatMal = New System.Windows.Forms.Button()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.IDKosikDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NazevKosikDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KsKosikDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZaKsKosikDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CelkemKosikDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaloobchodKosikBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.tlOkMal = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.PredmetMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NazevDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KusuMal1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalSPDH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaloobchodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.tKs = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.tEanMal = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.tNazevMal = New System.Windows.Forms.TextBox()
        Me.cSkupinaMal = New System.Windows.Forms.ComboBox()
        Me.MaloobchodSkupinyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.tlNahledMal = New System.Windows.Forms.Button()
        Me.TabSluzby1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.NazevDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProduktDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CenaZaKsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SluzbySoupisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.SluzbySoupis1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.tlZrustSluzby = New System.Windows.Forms.Button()
        Me.t0S = New System.Windows.Forms.Button()
        Me.tl2000S = New System.Windows.Forms.Button()
        Me.tVratiSluzby = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.tl200S = New System.Windows.Forms.Button()
        Me.tl500S = New System.Windows.Forms.Button()
        Me.tl1000S = New System.Windows.Forms.Button()
        Me.tl50S = New System.Windows.Forms.Button()
        Me.tl100S = New System.Windows.Forms.Button()
        Me.ChDokladSluzby = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.tZaplatiSluzby = New System.Windows.Forms.TextBox()
        Me.SluzbyKosik1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tlProdatSluzbu = New System.Windows.Forms.Button()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.IDSluzbyKosikDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NazevDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PopisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KusuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CenaZaksDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CenaCelkemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SluzbyKosikBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.tlPridatDoKoseS = New System.Windows.Forms.Button()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Komise1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VaP1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Zastavarna1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tNaPokl1 = New System.Windows.Forms.TextBox()
        Me.NastaveniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PageSetupDialog4 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDocument4 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog4 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageDialogVaP1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintVaP1 = New System.Drawing.Printing.PrintDocument()
        Me.PreviewVaP1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageDialogKomise1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintKomise1 = New System.Drawing.Printing.PrintDocument()
        Me.PreviewKomise1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog2 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog()
        Me.OpravneniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.OpravneniTableAdapter()
        Me.NastaveniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter()
        Me.InfoFyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter()
        Me.SkupinyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.SkupinyTableAdapter()
        Me.Maloobchod1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Maloobchod1TableAdapter()
        Me.MaloobchodKosikTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodKosikTableAdapter()
        Me.MaloobchodSkupinyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkupinyTableAdapter()
        Me.MaloobchodPredmetTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodPredmetTableAdapter()
        Me.PokladnaTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaTableAdapter()
        Me.ZastavarnaPropadTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaPropadTableAdapter()
        Me.ZastavarnaPrevodVaPTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaPrevodVaPTableAdapter()
        Me.VaP2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.VaP2TableAdapter()
        Me.DochazkaTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.DochazkaTableAdapter()
        Me.SluzbySoupisTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.SluzbySoupisTableAdapter()
        Me.SluzbyKosikTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.SluzbyKosikTableAdapter()
        Me.Sluzby1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Sluzby1TableAdapter()
        Me.Pokladna1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Pokladna1TableAdapter()
        Me.PrehratDatabaziTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PrehratDatabaziTableAdapter()
        Me.VaP2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Maloobchod1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager()
        Me.InfoFyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodPredmetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDMal1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDPokladny1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Maloobchod1SumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PokladnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaPropadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaPrevodVaPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDVaP1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DochazkaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sluzby1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pokladna1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrehratDatabaziBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaTableAdapter()
        Me.Zastavarna1TableAdapter1 = New GardeLor._MyDatabase_1DataSetTableAdapters.Zastavarna1TableAdapter()
        Me.VaPTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.VaPTableAdapter()
        Me.VaP1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.VaP1TableAdapter()
        Me.KomiseTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.KomiseTableAdapter()
        Me.Komise1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Komise1TableAdapter()
        Me.MaloobchodTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodTableAdapter()
        Me.MaloobchodKosik1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodKosik1TableAdapter()
        Me.IDMal1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDMal1TableAdapter()
        Me.IDPokladny1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDPokladny1TableAdapter()
        Me.Maloobchod1SumTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Maloobchod1SumTableAdapter()
        Me.IDVaP1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDVaP1TableAdapter()
        Me.SluzbySoupis1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.SluzbySoupis1TableAdapter()
        Me.SluzbyKosik1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.SluzbyKosik1TableAdapter()
        Me.PrehratDatabazi1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PrehratDatabazi1TableAdapter()
        Me.PrehratDatabazi1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.TimerEET = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1.SuspendLayout()
        Me.TabForm.SuspendLayout()
        Me.TabZas.SuspendLayout()
        CType(Me.Zastavarna1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.OpravneniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SkupinyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.TabVaP.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VaPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabK.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomiseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabNMal.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.MaloobchodKosik1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodKosikBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.MaloobchodSkupinyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.TabSluzby1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SluzbySoupisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.SluzbySoupis1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.SluzbyKosik1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SluzbyKosikBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.Komise1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VaP1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zastavarna1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VaP2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maloobchod1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodPredmetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDMal1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDPokladny1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maloobchod1SumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaPropadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaPrevodVaPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDVaP1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DochazkaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sluzby1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pokladna1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrehratDatabaziBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrehratDatabazi1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu1, Me.MenuItem9, Me.MenuAdresar, Me.MenuItem2, Me.MenuPokladna, Me.MenuItem28, Me.MenuNastaveni, Me.MenuItem3, Me.MenuItem4, Me.MenuItem6, Me.MenuItem5, Me.MenuItem12, Me.MenuItem14})
        '
        'Menu1
        '
        Me.Menu1.Enabled = False
        Me.Menu1.Index = 0
        Me.Menu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MPrihlaseni, Me.MAktualizace, Me.MNahratData, Me.MZaloha, Me.MenuItem1, Me.MenuItem8})
        Me.Menu1.Text = "&Menu"
        '
        'MPrihlaseni
        '
        Me.MPrihlaseni.Index = 0
        Me.MPrihlaseni.Text = "Nové přihlášení"
        '
        'MAktualizace
        '
        Me.MAktualizace.Index = 1
        Me.MAktualizace.Text = "Aktualizace"
        '
        'MNahratData
        '
        Me.MNahratData.Index = 2
        Me.MNahratData.Text = "Nahrát databázi"
        Me.MNahratData.Visible = False
        '
        'MZaloha
        '
        Me.MZaloha.Index = 3
        Me.MZaloha.Text = "Záloha"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 4
        Me.MenuItem1.Text = "Import"
        Me.MenuItem1.Visible = False
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 5
        Me.MenuItem8.Text = "Odeslat data"
        Me.MenuItem8.Visible = False
        '
        'MenuItem9
        '
        Me.MenuItem9.Enabled = False
        Me.MenuItem9.Index = 1
        Me.MenuItem9.Text = "l"
        '
        'MenuAdresar
        '
        Me.MenuAdresar.Enabled = False
        Me.MenuAdresar.Index = 2
        Me.MenuAdresar.Shortcut = System.Windows.Forms.Shortcut.CtrlA
        Me.MenuAdresar.Text = "Adresář"
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = False
        Me.MenuItem2.Index = 3
        Me.MenuItem2.Text = "l"
        '
        'MenuPokladna
        '
        Me.MenuPokladna.Enabled = False
        Me.MenuPokladna.Index = 4
        Me.MenuPokladna.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem18, Me.MenuItem20})
        Me.MenuPokladna.Shortcut = System.Windows.Forms.Shortcut.CtrlP
        Me.MenuPokladna.Text = "Pokladna"
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 0
        Me.MenuItem18.Text = "Pokladna"
        '
        'MenuItem20
        '
        Me.MenuItem20.Index = 1
        Me.MenuItem20.Text = "Pokladna EET"
        '
        'MenuItem28
        '
        Me.MenuItem28.Enabled = False
        Me.MenuItem28.Index = 5
        Me.MenuItem28.Text = "l"
        '
        'MenuNastaveni
        '
        Me.MenuNastaveni.Enabled = False
        Me.MenuNastaveni.Index = 6
        Me.MenuNastaveni.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem23, Me.MenuItem15, Me.MenuItem16, Me.MenuItem17, Me.MenuItem19, Me.MenuItem21})
        Me.MenuNastaveni.Text = "Admin"
        '
        'MenuItem23
        '
        Me.MenuItem23.Index = 0
        Me.MenuItem23.Shortcut = System.Windows.Forms.Shortcut.F10
        Me.MenuItem23.Text = "Nastavení"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 1
        Me.MenuItem15.Text = "Opravy"
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 2
        Me.MenuItem16.Text = "Vyměnit zákazníka VaP smlouvy"
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 3
        Me.MenuItem17.Text = "Update"
        Me.MenuItem17.Visible = False
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 4
        Me.MenuItem19.Text = "Generovani"
        Me.MenuItem19.Visible = False
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 5
        Me.MenuItem21.Text = "Vymaz"
        Me.MenuItem21.Visible = False
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = False
        Me.MenuItem3.Index = 7
        Me.MenuItem3.Text = "l"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 8
        Me.MenuItem4.Text = "Nápověda"
        '
        'MenuItem6
        '
        Me.MenuItem6.Enabled = False
        Me.MenuItem6.Index = 9
        Me.MenuItem6.Text = "l"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 10
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem7, Me.MenuItem10, Me.MenuItem11, Me.MenuItem13})
        Me.MenuItem5.Text = "Zkratky"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 0
        Me.MenuItem7.Shortcut = System.Windows.Forms.Shortcut.F2
        Me.MenuItem7.Text = "Nový záznam"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 1
        Me.MenuItem10.Shortcut = System.Windows.Forms.Shortcut.F3
        Me.MenuItem10.Text = "Vracení"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 2
        Me.MenuItem11.Shortcut = System.Windows.Forms.Shortcut.F4
        Me.MenuItem11.Text = "Náhled"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 3
        Me.MenuItem13.Shortcut = System.Windows.Forms.Shortcut.F5
        Me.MenuItem13.Text = "Kopie"
        '
        'MenuItem12
        '
        Me.MenuItem12.Enabled = False
        Me.MenuItem12.Index = 11
        Me.MenuItem12.Text = "l"
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 12
        Me.MenuItem14.Text = "Kontakt"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1, Me.ToolStripDatum, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel2, Me.ToolStripJmeno, Me.ToolStripStatusLabel4})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 519)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.MarqueeAnimationSpeed = 5
        Me.ToolStripProgressBar1.Maximum = 5
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(200, 16)
        Me.ToolStripProgressBar1.Step = 1
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(93, 17)
        Me.ToolStripStatusLabel1.Text = "Datum spuštění:"
        '
        'ToolStripDatum
        '
        Me.ToolStripDatum.Name = "ToolStripDatum"
        Me.ToolStripDatum.Size = New System.Drawing.Size(43, 17)
        Me.ToolStripDatum.Text = "Datum"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel5.Text = "|"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(44, 17)
        Me.ToolStripStatusLabel2.Text = "Účtuje:"
        '
        'ToolStripJmeno
        '
        Me.ToolStripJmeno.Name = "ToolStripJmeno"
        Me.ToolStripJmeno.Size = New System.Drawing.Size(42, 17)
        Me.ToolStripJmeno.Text = "Jméno"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel4.Text = "|"
        '
        'TabForm
        '
        Me.TabForm.Controls.Add(Me.TabZas)
        Me.TabForm.Controls.Add(Me.TabVaP)
        Me.TabForm.Controls.Add(Me.TabK)
        Me.TabForm.Controls.Add(Me.TabNMal)
        Me.TabForm.Controls.Add(Me.TabSluzby1)
        Me.TabForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabForm.Enabled = False
        Me.TabForm.Location = New System.Drawing.Point(0, 10)
        Me.TabForm.Name = "TabForm"
        Me.TabForm.SelectedIndex = 0
        Me.TabForm.Size = New System.Drawing.Size(784, 509)
        Me.TabForm.TabIndex = 2
        Me.TabForm.TabStop = False
        '
        'TabZas
        '
        Me.TabZas.AutoScroll = True
        Me.TabZas.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TabZas.Controls.Add(Me.Zastavarna1DataGridView)
        Me.TabZas.Controls.Add(Me.Panel6)
        Me.TabZas.Controls.Add(Me.Panel12)
        Me.TabZas.Location = New System.Drawing.Point(4, 22)
        Me.TabZas.Name = "TabZas"
        Me.TabZas.Size = New System.Drawing.Size(776, 483)
        Me.TabZas.TabIndex = 0
        Me.TabZas.Text = "Zastavárna"
        Me.TabZas.UseVisualStyleBackColor = True
        '
        'Zastavarna1DataGridView
        '
        Me.Zastavarna1DataGridView.AllowUserToAddRows = False
        Me.Zastavarna1DataGridView.AllowUserToDeleteRows = False
        Me.Zastavarna1DataGridView.AutoGenerateColumns = False
        Me.Zastavarna1DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Zastavarna1DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Zastavarna1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Zastavarna1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Poznamka2Zastavarna, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn31, Me.PrislusenstviZastavarna, Me.PocetKovuZastavarna, Me.GramuZastavarna, Me.KcZaGramZastavarna, Me.RyzostZastavarna, Me.UctovalZastavrna, Me.DatumProdlouzeni})
        Me.Zastavarna1DataGridView.DataSource = Me.ZastavarnaBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Zastavarna1DataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.Zastavarna1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Zastavarna1DataGridView.Location = New System.Drawing.Point(0, 44)
        Me.Zastavarna1DataGridView.Name = "Zastavarna1DataGridView"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Zastavarna1DataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Zastavarna1DataGridView.RowHeadersWidth = 20
        Me.Zastavarna1DataGridView.Size = New System.Drawing.Size(776, 291)
        Me.Zastavarna1DataGridView.TabIndex = 1239
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID-Zastavarna"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 30
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SmlouvaZastavarna"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Smlouva"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'Poznamka2Zastavarna
        '
        Me.Poznamka2Zastavarna.DataPropertyName = "Poznamka2Zastavarna"
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Poznamka2Zastavarna.DefaultCellStyle = DataGridViewCellStyle17
        Me.Poznamka2Zastavarna.HeaderText = "Info"
        Me.Poznamka2Zastavarna.Name = "Poznamka2Zastavarna"
        Me.Poznamka2Zastavarna.ReadOnly = True
        Me.Poznamka2Zastavarna.Width = 150
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "StavZastavarna"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Stav"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 80
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "JmenoAdresar"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Jméno"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 60
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "PrijmeniAdresar"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Příjmení"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DatumZastavyZastavarna"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Datum zástavy"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DatumVyplaceniZastavarna"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Datum vyplacení"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Skupiny"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Skupiny"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PredmetZastavarna"
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn8.HeaderText = "Předmět"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 120
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ZastavenoZaZastavarna"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "C0"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn20.HeaderText = "Zastaveno"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 70
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "PoplatekZastavarna"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "C0"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn21.HeaderText = "Poplatek"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 70
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "VracenoZastavarna"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "C0"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn22.HeaderText = "Vráceno"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 70
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "ProdejZastavarna"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "C0"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn23.HeaderText = "Odhad prodeje"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 70
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "PoznamkaZastavarna"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Poznámka"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "DatumZruseniZastavarna"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Datum zrušení"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DatumPrevedeniZastavarna"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Datum převedení"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "VIPZastavarna"
        Me.DataGridViewTextBoxColumn31.HeaderText = "VIP"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 30
        '
        'PrislusenstviZastavarna
        '
        Me.PrislusenstviZastavarna.DataPropertyName = "PrislusenstviZastavarna"
        Me.PrislusenstviZastavarna.HeaderText = "Příslušenství"
        Me.PrislusenstviZastavarna.Name = "PrislusenstviZastavarna"
        Me.PrislusenstviZastavarna.ReadOnly = True
        '
        'PocetKovuZastavarna
        '
        Me.PocetKovuZastavarna.DataPropertyName = "PocetKovuZastavarna"
        Me.PocetKovuZastavarna.HeaderText = "Ks"
        Me.PocetKovuZastavarna.Name = "PocetKovuZastavarna"
        Me.PocetKovuZastavarna.ReadOnly = True
        Me.PocetKovuZastavarna.Width = 30
        '
        'GramuZastavarna
        '
        Me.GramuZastavarna.DataPropertyName = "GramuZastavarna"
        Me.GramuZastavarna.HeaderText = "Gramů"
        Me.GramuZastavarna.Name = "GramuZastavarna"
        Me.GramuZastavarna.ReadOnly = True
        Me.GramuZastavarna.Width = 50
        '
        'KcZaGramZastavarna
        '
        Me.KcZaGramZastavarna.DataPropertyName = "KcZaGramZastavarna"
        Me.KcZaGramZastavarna.HeaderText = "Kč/g"
        Me.KcZaGramZastavarna.Name = "KcZaGramZastavarna"
        Me.KcZaGramZastavarna.ReadOnly = True
        Me.KcZaGramZastavarna.Width = 40
        '
        'RyzostZastavarna
        '
        Me.RyzostZastavarna.DataPropertyName = "RyzostZastavarna"
        Me.RyzostZastavarna.HeaderText = "Ryzost"
        Me.RyzostZastavarna.Name = "RyzostZastavarna"
        Me.RyzostZastavarna.ReadOnly = True
        Me.RyzostZastavarna.Width = 50
        '
        'UctovalZastavrna
        '
        Me.UctovalZastavrna.DataPropertyName = "UctovalZastavrna"
        Me.UctovalZastavrna.HeaderText = "Účtoval"
        Me.UctovalZastavrna.Name = "UctovalZastavrna"
        Me.UctovalZastavrna.ReadOnly = True
        Me.UctovalZastavrna.Width = 80
        '
        'DatumProdlouzeni
        '
        Me.DatumProdlouzeni.DataPropertyName = "DatumProdlouzeni"
        Me.DatumProdlouzeni.HeaderText = "Datum prodloužení"
        Me.DatumProdlouzeni.Name = "DatumProdlouzeni"
        Me.DatumProdlouzeni.ReadOnly = True
        '
        'ZastavarnaBindingSource
        '
        Me.ZastavarnaBindingSource.DataMember = "Zastavarna"
        Me.ZastavarnaBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.Control
        Me.Panel6.Controls.Add(Me.Label24)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
