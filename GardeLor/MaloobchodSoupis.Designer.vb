Partial Class MaloobchodSoupis
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MaloobchodSoupis))
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.MaloobchodNahledSumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T2 = New System.Windows.Forms.TextBox()
        Me.T1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ZasFiltrovat = New System.Windows.Forms.Button()
        Me.ZasTisk = New System.Windows.Forms.Button()
        Me.ZDatumOd = New System.Windows.Forms.DateTimePicker()
        Me.ZDatumDo = New System.Windows.Forms.DateTimePicker()
        Me.ZUctoval = New System.Windows.Forms.ComboBox()
        Me.OpravneniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZStav = New System.Windows.Forms.ComboBox()
        Me.ZSkupina = New System.Windows.Forms.ComboBox()
        Me.MaloobchodSkupinyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T4 = New System.Windows.Forms.TextBox()
        Me.T3 = New System.Windows.Forms.TextBox()
        Me.ZasVamazFiltr = New System.Windows.Forms.Button()
        Me.ZPrijmeni = New System.Windows.Forms.TextBox()
        Me.ZRC = New System.Windows.Forms.TextBox()
        Me.ZPredmet = New System.Windows.Forms.TextBox()
        Me.ZSmluva = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Poznamka2Mal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DokladMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StavMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Poznamka2MalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NazevDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumNakupuMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumProdejeMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PredmetMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KusuMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalBezDPHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalDPHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalSDPHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalSDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalDPHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalSPDHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaCisloMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NazevDodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumZruseniMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PoznamkaMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UctovalMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaloobchodNahledBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodNahledTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodNahledTableAdapter()
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager()
        Me.InfoFyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter()
        Me.MaloobchodSkupinyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkupinyTableAdapter()
        Me.NastaveniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter()
        Me.OpravneniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.OpravneniTableAdapter()
        Me.NastaveniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InfoFyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodNahledSumTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodNahledSumTableAdapter()
        Me.MaloobchodZrusitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodZrusitTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodZrusitTableAdapter()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.resultLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.PrintVaP1 = New System.Drawing.Printing.PrintDocument()
        Me.PreviewVaP1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageDialogVaP1 = New System.Windows.Forms.PageSetupDialog()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.MUpravy = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPoznamka = New System.Windows.Forms.ToolStripMenuItem()
        Me.MZrusit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSeznamy = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSkupiny = New System.Windows.Forms.ToolStripMenuItem()
        Me.MDodavatel = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZbožíSklademToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.tlPrecenit = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MaloobchodSkladBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodSkladTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkladTableAdapter()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.Panel6.SuspendLayout()
        CType(Me.MaloobchodNahledSumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpravneniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodSkupinyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodNahledBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodZrusitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.MaloobchodSkladBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.Control
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.TextBox3)
        Me.Panel6.Controls.Add(Me.Label1)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Controls.Add(Me.T2)
        Me.Panel6.Controls.Add(Me.T1)
        Me.Panel6.Controls.Add(Me.Label24)
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.ZasFiltrovat)
        Me.Panel6.Controls.Add(Me.ZasTisk)
        Me.Panel6.Controls.Add(Me.ZDatumOd)
        Me.Panel6.Controls.Add(Me.ZDatumDo)
        Me.Panel6.Controls.Add(Me.ZUctoval)
        Me.Panel6.Controls.Add(Me.ZStav)
        Me.Panel6.Controls.Add(Me.ZSkupina)
        Me.Panel6.Controls.Add(Me.T4)
        Me.Panel6.Controls.Add(Me.T3)
        Me.Panel6.Controls.Add(Me.ZasVamazFiltr)
        Me.Panel6.Controls.Add(Me.ZPrijmeni)
        Me.Panel6.Controls.Add(Me.ZRC)
        Me.Panel6.Controls.Add(Me.ZPredmet)
        Me.Panel6.Controls.Add(Me.ZSmluva)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(0, 392)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(784, 148)
        Me.Panel6.TabIndex = 1511
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(607, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 1296
        Me.Label3.Text = "Kusů"
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNahledSumBindingSource, "KusuMal4", True))
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox3.Location = New System.Drawing.Point(644, 15)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(128, 20)
        Me.TextBox3.TabIndex = 1295
        Me.TextBox3.TabStop = False
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaloobchodNahledSumBindingSource
        '
        Me.MaloobchodNahledSumBindingSource.DataMember = "MaloobchodNahledSum"
        Me.MaloobchodNahledSumBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(566, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 1294
        Me.Label1.Text = "Nákup s DPH"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(554, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 1293
        Me.Label2.Text = "Nakup bez DPH"
        '
        'T2
        '
        Me.T2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T2.BackColor = System.Drawing.SystemColors.Control
        Me.T2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNahledSumBindingSource, "NakupMalSDPHc3", True))
        Me.T2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.T2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T2.Location = New System.Drawing.Point(644, 67)
        Me.T2.Multiline = True
        Me.T2.Name = "T2"
        Me.T2.ReadOnly = True
        Me.T2.Size = New System.Drawing.Size(128, 20)
        Me.T2.TabIndex = 1292
        Me.T2.TabStop = False
        Me.T2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1
        '
        Me.T1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T1.BackColor = System.Drawing.SystemColors.Control
        Me.T1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNahledSumBindingSource, "NakupMalBezDPHc1", True))
        Me.T1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.T1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T1.Location = New System.Drawing.Point(644, 41)
        Me.T1.Multiline = True
        Me.T1.Name = "T1"
        Me.T1.ReadOnly = True
        Me.T1.Size = New System.Drawing.Size(128, 20)
        Me.T1.TabIndex = 1291
        Me.T1.TabStop = False
        Me.T1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(124, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(67, 13)
        Me.Label24.TabIndex = 1290
        Me.Label24.Text = "Doklad číslo"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(348, 69)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 13)
        Me.Label21.TabIndex = 1288
        Me.Label21.Text = "Skupina"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(350, 43)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(44, 13)
        Me.Label22.TabIndex = 1287
        Me.Label22.Text = "Účtoval"
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(365, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 13)
        Me.Label23.TabIndex = 1286
        Me.Label23.Text = "Stav"
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(567, 124)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(71, 13)
        Me.Label19.TabIndex = 1285
        Me.Label19.Text = "Prodej s DPH"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(555, 98)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 13)
        Me.Label18.TabIndex = 1284
        Me.Label18.Text = "Prodej bez DPH"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(349, 125)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 1283
        Me.Label17.Text = "Do data"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(146, 124)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 1282
        Me.Label12.Text = "Od data"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(144, 95)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 13)
        Me.Label15.TabIndex = 1281
        Me.Label15.Text = "Předmět"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(135, 69)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 13)
        Me.Label16.TabIndex = 1280
        Me.Label16.Text = "Dodavatel"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(94, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(97, 13)
        Me.Label13.TabIndex = 1277
        Me.Label13.Text = "Nákupní faktura č."
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(22, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 20)
        Me.Label14.TabIndex = 1276
        Me.Label14.Text = "FILTR"
        '
        'ZasFiltrovat
        '
        Me.ZasFiltrovat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZasFiltrovat.BackColor = System.Drawing.SystemColors.Control
        Me.ZasFiltrovat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZasFiltrovat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZasFiltrovat.Location = New System.Drawing.Point(26, 42)
        Me.ZasFiltrovat.Name = "ZasFiltrovat"
        Me.ZasFiltrovat.Size = New System.Drawing.Size(50, 26)
        Me.ZasFiltrovat.TabIndex = 1275
        Me.ZasFiltrovat.Text = "OK"
        Me.ZasFiltrovat.UseVisualStyleBackColor = False
        '
        'ZasTisk
        '
        Me.ZasTisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZasTisk.BackColor = System.Drawing.SystemColors.Control
        Me.ZasTisk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZasTisk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZasTisk.Location = New System.Drawing.Point(26, 106)
        Me.ZasTisk.Name = "ZasTisk"
        Me.ZasTisk.Size = New System.Drawing.Size(50, 26)
        Me.ZasTisk.TabIndex = 1261
        Me.ZasTisk.Text = "Tisk"
        Me.ZasTisk.UseVisualStyleBackColor = False
        '
        'ZDatumOd
        '
        Me.ZDatumOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZDatumOd.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ZDatumOd.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ZDatumOd.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.ZDatumOd.Location = New System.Drawing.Point(197, 118)
        Me.ZDatumOd.Name = "ZDatumOd"
        Me.ZDatumOd.Size = New System.Drawing.Size(133, 20)
        Me.ZDatumOd.TabIndex = 1274
        Me.ZDatumOd.Value = New Date(2011, 4, 30, 0, 0, 0, 0)
        '
        'ZDatumDo
        '
        Me.ZDatumDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZDatumDo.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ZDatumDo.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ZDatumDo.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.ZDatumDo.Location = New System.Drawing.Point(400, 119)
        Me.ZDatumDo.Name = "ZDatumDo"
        Me.ZDatumDo.Size = New System.Drawing.Size(140, 20)
        Me.ZDatumDo.TabIndex = 1273
        Me.ZDatumDo.Value = New Date(2011, 4, 30, 0, 0, 0, 0)
        '
        'ZUctoval
        '
        Me.ZUctoval.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZUctoval.BackColor = System.Drawing.SystemColors.Window
        Me.ZUctoval.DataSource = Me.OpravneniBindingSource
        Me.ZUctoval.DisplayMember = "Jmeno"
        Me.ZUctoval.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZUctoval.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZUctoval.FormattingEnabled = True
        Me.ZUctoval.Location = New System.Drawing.Point(400, 40)
        Me.ZUctoval.Name = "ZUctoval"
        Me.ZUctoval.Size = New System.Drawing.Size(140, 21)
        Me.ZUctoval.TabIndex = 6
        Me.ZUctoval.ValueMember = "Jmeno"
        '
        'OpravneniBindingSource
        '
        Me.OpravneniBindingSource.DataMember = "Opravneni"
        Me.OpravneniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZStav
        '
        Me.ZStav.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZStav.BackColor = System.Drawing.SystemColors.Window
        Me.ZStav.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZStav.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZStav.FormattingEnabled = True
        Me.ZStav.Items.AddRange(New Object() {"Skladem", "Prodáno", "Zrušeno"})
        Me.ZStav.Location = New System.Drawing.Point(400, 14)
        Me.ZStav.Name = "ZStav"
        Me.ZStav.Size = New System.Drawing.Size(140, 21)
        Me.ZStav.TabIndex = 5
        '
        'ZSkupina
        '
        Me.ZSkupina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZSkupina.BackColor = System.Drawing.SystemColors.Window
        Me.ZSkupina.DataSource = Me.MaloobchodSkupinyBindingSource
        Me.ZSkupina.DisplayMember = "Nazev"
        Me.ZSkupina.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZSkupina.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZSkupina.FormattingEnabled = True
        Me.ZSkupina.Location = New System.Drawing.Point(400, 66)
        Me.ZSkupina.Name = "ZSkupina"
        Me.ZSkupina.Size = New System.Drawing.Size(140, 21)
        Me.ZSkupina.TabIndex = 7
        Me.ZSkupina.ValueMember = "ID-Skupiny"
        '
        'MaloobchodSkupinyBindingSource
        '
        Me.MaloobchodSkupinyBindingSource.DataMember = "MaloobchodSkupiny"
        Me.MaloobchodSkupinyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'T4
        '
        Me.T4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T4.BackColor = System.Drawing.SystemColors.Control
        Me.T4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNahledSumBindingSource, "ProdejMalSDPHc7", True))
        Me.T4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.T4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T4.Location = New System.Drawing.Point(644, 119)
        Me.T4.Multiline = True
        Me.T4.Name = "T4"
        Me.T4.ReadOnly = True
        Me.T4.Size = New System.Drawing.Size(128, 20)
        Me.T4.TabIndex = 1257
        Me.T4.TabStop = False
        Me.T4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T3
        '
        Me.T3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T3.BackColor = System.Drawing.SystemColors.Control
        Me.T3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaloobchodNahledSumBindingSource, "ProdejMalBezDPHc5", True))
        Me.T3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.T3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T3.Location = New System.Drawing.Point(644, 93)
        Me.T3.Multiline = True
        Me.T3.Name = "T3"
        Me.T3.ReadOnly = True
        Me.T3.Size = New System.Drawing.Size(128, 20)
        Me.T3.TabIndex = 1256
        Me.T3.TabStop = False
        Me.T3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZasVamazFiltr
        '
        Me.ZasVamazFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZasVamazFiltr.BackColor = System.Drawing.SystemColors.Control
        Me.ZasVamazFiltr.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZasVamazFiltr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZasVamazFiltr.Location = New System.Drawing.Point(26, 74)
        Me.ZasVamazFiltr.Name = "ZasVamazFiltr"
        Me.ZasVamazFiltr.Size = New System.Drawing.Size(50, 26)
        Me.ZasVamazFiltr.TabIndex = 1265
        Me.ZasVamazFiltr.Text = "X"
        Me.ZasVamazFiltr.UseVisualStyleBackColor = False
        '
        'ZPrijmeni
        '
        Me.ZPrijmeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZPrijmeni.BackColor = System.Drawing.SystemColors.Window
        Me.ZPrijmeni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZPrijmeni.Location = New System.Drawing.Point(197, 66)
        Me.ZPrijmeni.Name = "ZPrijmeni"
        Me.ZPrijmeni.Size = New System.Drawing.Size(133, 20)
        Me.ZPrijmeni.TabIndex = 3
        Me.ZPrijmeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZRC
        '
        Me.ZRC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZRC.BackColor = System.Drawing.SystemColors.Window
        Me.ZRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ZRC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZRC.Location = New System.Drawing.Point(197, 40)
        Me.ZRC.Name = "ZRC"
        Me.ZRC.Size = New System.Drawing.Size(133, 20)
        Me.ZRC.TabIndex = 2
        Me.ZRC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZPredmet
        '
        Me.ZPredmet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZPredmet.BackColor = System.Drawing.SystemColors.Window
        Me.ZPredmet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZPredmet.Location = New System.Drawing.Point(197, 92)
        Me.ZPredmet.Name = "ZPredmet"
        Me.ZPredmet.Size = New System.Drawing.Size(133, 20)
        Me.ZPredmet.TabIndex = 4
        Me.ZPredmet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZSmluva
        '
        Me.ZSmluva.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZSmluva.BackColor = System.Drawing.SystemColors.Window
        Me.ZSmluva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ZSmluva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZSmluva.Location = New System.Drawing.Point(197, 14)
        Me.ZSmluva.Name = "ZSmluva"
        Me.ZSmluva.Size = New System.Drawing.Size(133, 20)
        Me.ZSmluva.TabIndex = 1
        Me.ZSmluva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDMalDataGridViewTextBoxColumn, Me.Poznamka2Mal, Me.DokladMalDataGridViewTextBoxColumn, Me.StavMalDataGridViewTextBoxColumn, Me.Poznamka2MalDataGridViewTextBoxColumn, Me.NazevDataGridViewTextBoxColumn, Me.DatumNakupuMalDataGridViewTextBoxColumn, Me.DatumProdejeMalDataGridViewTextBoxColumn, Me.PredmetMalDataGridViewTextBoxColumn, Me.KusuMalDataGridViewTextBoxColumn, Me.NakupMalBezDPHDataGridViewTextBoxColumn, Me.NakupMalDPHDataGridViewTextBoxColumn, Me.NakupMalSDPHDataGridViewTextBoxColumn, Me.NakupMalBezDPHcDataGridViewTextBoxColumn, Me.NakupMalDPHcDataGridViewTextBoxColumn, Me.NakupMalSDPHcDataGridViewTextBoxColumn, Me.ProdejMalBezDPHDataGridViewTextBoxColumn, Me.ProdejMalDPHDataGridViewTextBoxColumn, Me.ProdejMalSPDHDataGridViewTextBoxColumn, Me.ProdejMalBezDPHcDataGridViewTextBoxColumn, Me.ProdejMalDPHcDataGridViewTextBoxColumn, Me.ProdejMalSDPHcDataGridViewTextBoxColumn, Me.FaCisloMalDataGridViewTextBoxColumn, Me.NazevDodDataGridViewTextBoxColumn, Me.DatumZruseniMalDataGridViewTextBoxColumn, Me.PoznamkaMalDataGridViewTextBoxColumn, Me.UctovalMalDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.MaloobchodNahledBindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 64)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.Size = New System.Drawing.Size(784, 328)
        Me.DataGridView1.TabIndex = 1512
        '
        'IDMalDataGridViewTextBoxColumn
        '
        Me.IDMalDataGridViewTextBoxColumn.DataPropertyName = "ID-Mal"
        Me.IDMalDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDMalDataGridViewTextBoxColumn.Name = "IDMalDataGridViewTextBoxColumn"
        Me.IDMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDMalDataGridViewTextBoxColumn.Width = 30
        '
        'Poznamka2Mal
        '
        Me.Poznamka2Mal.DataPropertyName = "EanMal"
        Me.Poznamka2Mal.HeaderText = "EAN"
        Me.Poznamka2Mal.Name = "Poznamka2Mal"
        Me.Poznamka2Mal.ReadOnly = True
        Me.Poznamka2Mal.Width = 80
        '
        'DokladMalDataGridViewTextBoxColumn
        '
        Me.DokladMalDataGridViewTextBoxColumn.DataPropertyName = "DokladMal"
        Me.DokladMalDataGridViewTextBoxColumn.HeaderText = "Doklad č."
        Me.DokladMalDataGridViewTextBoxColumn.Name = "DokladMalDataGridViewTextBoxColumn"
        Me.DokladMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.DokladMalDataGridViewTextBoxColumn.Width = 60
        '
        'StavMalDataGridViewTextBoxColumn
        '
        Me.StavMalDataGridViewTextBoxColumn.DataPropertyName = "StavMal"
        Me.StavMalDataGridViewTextBoxColumn.HeaderText = "Stav"
        Me.StavMalDataGridViewTextBoxColumn.Name = "StavMalDataGridViewTextBoxColumn"
        Me.StavMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.StavMalDataGridViewTextBoxColumn.Width = 60
        '
        'Poznamka2MalDataGridViewTextBoxColumn
        '
        Me.Poznamka2MalDataGridViewTextBoxColumn.DataPropertyName = "Poznamka2Mal"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Poznamka2MalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.Poznamka2MalDataGridViewTextBoxColumn.HeaderText = "Info"
        Me.Poznamka2MalDataGridViewTextBoxColumn.Name = "Poznamka2MalDataGridViewTextBoxColumn"
        Me.Poznamka2MalDataGridViewTextBoxColumn.ReadOnly = True
        Me.Poznamka2MalDataGridViewTextBoxColumn.Width = 60
        '
        'NazevDataGridViewTextBoxColumn
        '
        Me.NazevDataGridViewTextBoxColumn.DataPropertyName = "Nazev"
        Me.NazevDataGridViewTextBoxColumn.HeaderText = "Skupina"
        Me.NazevDataGridViewTextBoxColumn.Name = "NazevDataGridViewTextBoxColumn"
        Me.NazevDataGridViewTextBoxColumn.ReadOnly = True
        Me.NazevDataGridViewTextBoxColumn.Width = 60
        '
        'DatumNakupuMalDataGridViewTextBoxColumn
        '
        Me.DatumNakupuMalDataGridViewTextBoxColumn.DataPropertyName = "DatumNakupuMal"
        Me.DatumNakupuMalDataGridViewTextBoxColumn.HeaderText = "Nákup"
        Me.DatumNakupuMalDataGridViewTextBoxColumn.Name = "DatumNakupuMalDataGridViewTextBoxColumn"
        Me.DatumNakupuMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumNakupuMalDataGridViewTextBoxColumn.Width = 70
        '
        'DatumProdejeMalDataGridViewTextBoxColumn
        '
        Me.DatumProdejeMalDataGridViewTextBoxColumn.DataPropertyName = "DatumProdejeMal"
        Me.DatumProdejeMalDataGridViewTextBoxColumn.HeaderText = "Prodej"
        Me.DatumProdejeMalDataGridViewTextBoxColumn.Name = "DatumProdejeMalDataGridViewTextBoxColumn"
        Me.DatumProdejeMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumProdejeMalDataGridViewTextBoxColumn.Width = 70
        '
        'PredmetMalDataGridViewTextBoxColumn
        '
        Me.PredmetMalDataGridViewTextBoxColumn.DataPropertyName = "PredmetMal"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PredmetMalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.PredmetMalDataGridViewTextBoxColumn.HeaderText = "Zboží"
        Me.PredmetMalDataGridViewTextBoxColumn.Name = "PredmetMalDataGridViewTextBoxColumn"
        Me.PredmetMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.PredmetMalDataGridViewTextBoxColumn.Width = 120
        '
        'KusuMalDataGridViewTextBoxColumn
        '
        Me.KusuMalDataGridViewTextBoxColumn.DataPropertyName = "KusuMal"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KusuMalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.KusuMalDataGridViewTextBoxColumn.HeaderText = "Kusů"
        Me.KusuMalDataGridViewTextBoxColumn.Name = "KusuMalDataGridViewTextBoxColumn"
        Me.KusuMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.KusuMalDataGridViewTextBoxColumn.Width = 40
        '
        'NakupMalBezDPHDataGridViewTextBoxColumn
        '
        Me.NakupMalBezDPHDataGridViewTextBoxColumn.DataPropertyName = "NakupMalBezDPH"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "C2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.NakupMalBezDPHDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.NakupMalBezDPHDataGridViewTextBoxColumn.HeaderText = "Nákup za ks bez DPH"
        Me.NakupMalBezDPHDataGridViewTextBoxColumn.Name = "NakupMalBezDPHDataGridViewTextBoxColumn"
        Me.NakupMalBezDPHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NakupMalDPHDataGridViewTextBoxColumn
        '
        Me.NakupMalDPHDataGridViewTextBoxColumn.DataPropertyName = "NakupMalDPH"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "C2"
        Me.NakupMalDPHDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.NakupMalDPHDataGridViewTextBoxColumn.HeaderText = "Nákup za ks DPH"
        Me.NakupMalDPHDataGridViewTextBoxColumn.Name = "NakupMalDPHDataGridViewTextBoxColumn"
        Me.NakupMalDPHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NakupMalSDPHDataGridViewTextBoxColumn
        '
        Me.NakupMalSDPHDataGridViewTextBoxColumn.DataPropertyName = "NakupMalSDPH"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "C2"
        Me.NakupMalSDPHDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.NakupMalSDPHDataGridViewTextBoxColumn.HeaderText = "Nákup za ks s DPH"
        Me.NakupMalSDPHDataGridViewTextBoxColumn.Name = "NakupMalSDPHDataGridViewTextBoxColumn"
        Me.NakupMalSDPHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NakupMalBezDPHcDataGridViewTextBoxColumn
        '
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn.DataPropertyName = "NakupMalBezDPHc"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "C2"
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn.HeaderText = "Nákup celkem bez DPH"
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn.Name = "NakupMalBezDPHcDataGridViewTextBoxColumn"
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NakupMalDPHcDataGridViewTextBoxColumn
        '
        Me.NakupMalDPHcDataGridViewTextBoxColumn.DataPropertyName = "NakupMalDPHc"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "C2"
        Me.NakupMalDPHcDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.NakupMalDPHcDataGridViewTextBoxColumn.HeaderText = "Nákup celkem DPH"
        Me.NakupMalDPHcDataGridViewTextBoxColumn.Name = "NakupMalDPHcDataGridViewTextBoxColumn"
        Me.NakupMalDPHcDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NakupMalSDPHcDataGridViewTextBoxColumn
        '
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.DataPropertyName = "NakupMalSDPHc"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.HeaderText = "Nákup celkem s DPH"
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.Name = "NakupMalSDPHcDataGridViewTextBoxColumn"
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProdejMalBezDPHDataGridViewTextBoxColumn
        '
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalBezDPH"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "C2"
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn.HeaderText = "Prodej za ks bez DPH"
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn.Name = "ProdejMalBezDPHDataGridViewTextBoxColumn"
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProdejMalDPHDataGridViewTextBoxColumn
        '
        Me.ProdejMalDPHDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalDPH"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "C2"
        Me.ProdejMalDPHDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.ProdejMalDPHDataGridViewTextBoxColumn.HeaderText = "Prodej za ks DPH"
        Me.ProdejMalDPHDataGridViewTextBoxColumn.Name = "ProdejMalDPHDataGridViewTextBoxColumn"
        Me.ProdejMalDPHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProdejMalSPDHDataGridViewTextBoxColumn
        '
        Me.ProdejMalSPDHDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalSPDH"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.Format = "C2"
        Me.ProdejMalSPDHDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.ProdejMalSPDHDataGridViewTextBoxColumn.HeaderText = "Prodej za ks s DPH"
        Me.ProdejMalSPDHDataGridViewTextBoxColumn.Name = "ProdejMalSPDHDataGridViewTextBoxColumn"
        Me.ProdejMalSPDHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProdejMalBezDPHcDataGridViewTextBoxColumn
        '
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalBezDPHc"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "C2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn.HeaderText = "Prodej celkem bez DPH"
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn.Name = "ProdejMalBezDPHcDataGridViewTextBoxColumn"
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProdejMalDPHcDataGridViewTextBoxColumn
        '
        Me.ProdejMalDPHcDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalDPHc"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "C2"
        Me.ProdejMalDPHcDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.ProdejMalDPHcDataGridViewTextBoxColumn.HeaderText = "Prodej celkem DPH"
        Me.ProdejMalDPHcDataGridViewTextBoxColumn.Name = "ProdejMalDPHcDataGridViewTextBoxColumn"
        Me.ProdejMalDPHcDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProdejMalSDPHcDataGridViewTextBoxColumn
        '
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalSDPHc"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle18.Format = "C2"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.HeaderText = "Prodej celkem s DPH"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.Name = "ProdejMalSDPHcDataGridViewTextBoxColumn"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FaCisloMalDataGridViewTextBoxColumn
        '
        Me.FaCisloMalDataGridViewTextBoxColumn.DataPropertyName = "FaCisloMal"
        Me.FaCisloMalDataGridViewTextBoxColumn.HeaderText = "Nákupní faktura"
        Me.FaCisloMalDataGridViewTextBoxColumn.Name = "FaCisloMalDataGridViewTextBoxColumn"
        Me.FaCisloMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.FaCisloMalDataGridViewTextBoxColumn.Width = 60
        '
        'NazevDodDataGridViewTextBoxColumn
        '
        Me.NazevDodDataGridViewTextBoxColumn.DataPropertyName = "NazevDod"
        Me.NazevDodDataGridViewTextBoxColumn.HeaderText = "Dodavatel"
        Me.NazevDodDataGridViewTextBoxColumn.Name = "NazevDodDataGridViewTextBoxColumn"
        Me.NazevDodDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DatumZruseniMalDataGridViewTextBoxColumn
        '
        Me.DatumZruseniMalDataGridViewTextBoxColumn.DataPropertyName = "DatumZruseniMal"
        Me.DatumZruseniMalDataGridViewTextBoxColumn.HeaderText = "Datum zrušení"
        Me.DatumZruseniMalDataGridViewTextBoxColumn.Name = "DatumZruseniMalDataGridViewTextBoxColumn"
        Me.DatumZruseniMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumZruseniMalDataGridViewTextBoxColumn.Width = 70
        '
        'PoznamkaMalDataGridViewTextBoxColumn
        '
        Me.PoznamkaMalDataGridViewTextBoxColumn.DataPropertyName = "PoznamkaMal"
        Me.PoznamkaMalDataGridViewTextBoxColumn.HeaderText = "Poznámka"
        Me.PoznamkaMalDataGridViewTextBoxColumn.Name = "PoznamkaMalDataGridViewTextBoxColumn"
        Me.PoznamkaMalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UctovalMalDataGridViewTextBoxColumn
        '
        Me.UctovalMalDataGridViewTextBoxColumn.DataPropertyName = "UctovalMal"
        Me.UctovalMalDataGridViewTextBoxColumn.HeaderText = "Účtoval"
        Me.UctovalMalDataGridViewTextBoxColumn.Name = "UctovalMalDataGridViewTextBoxColumn"
        Me.UctovalMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.UctovalMalDataGridViewTextBoxColumn.Width = 60
        '
        'MaloobchodNahledBindingSource
        '
        Me.MaloobchodNahledBindingSource.DataMember = "MaloobchodNahled"
        Me.MaloobchodNahledBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodNahledTableAdapter
        '
        Me.MaloobchodNahledTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Adresar1TableAdapter = Nothing
        Me.TableAdapterManager.AdresarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DnuZastavy1TableAdapter = Nothing
        Me.TableAdapterManager.DnuZastavyTableAdapter = Nothing
        Me.TableAdapterManager.DnuZastavyVIP1TableAdapter = Nothing
        Me.TableAdapterManager.DnuZastavyVIPTableAdapter = Nothing
        Me.TableAdapterManager.Dochazka2TableAdapter = Nothing
        Me.TableAdapterManager.DochazkaImport2TableAdapter = Nothing
        Me.TableAdapterManager.DochazkaImportTableAdapter = Nothing
        Me.TableAdapterManager.DochazkaTableAdapter = Nothing
        Me.TableAdapterManager.HodnoceniTableAdapter = Nothing
        Me.TableAdapterManager.ID_CislaTableAdapter = Nothing
        Me.TableAdapterManager.InfoFyTableAdapter = Me.InfoFyTableAdapter
        Me.TableAdapterManager.Komise2TableAdapter = Nothing
        Me.TableAdapterManager.KomiseImportTableAdapter = Nothing
        Me.TableAdapterManager.Maloobchod1TableAdapter = Nothing
        Me.TableAdapterManager.Maloobchod2TableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodDodavateleTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodFakturaTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodImportTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodKosikTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodNovyTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodPredmetTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodProdejTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodSklademTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodSkupiny1TableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodSkupinyTableAdapter = Me.MaloobchodSkupinyTableAdapter
        Me.TableAdapterManager.MaloobchodZrusitTableAdapter = Nothing
        Me.TableAdapterManager.NastaveniTableAdapter = Me.NastaveniTableAdapter
        Me.TableAdapterManager.OpravneniTableAdapter = Me.OpravneniTableAdapter
        Me.TableAdapterManager.Pokladna1TableAdapter = Nothing
        Me.TableAdapterManager.PokladnaImportTableAdapter = Nothing
        Me.TableAdapterManager.PokladnaPoznamkyTableAdapter = Nothing
        Me.TableAdapterManager.PokladnaTableAdapter = Nothing
        Me.TableAdapterManager.PrehratDatabaziTableAdapter = Nothing
        Me.TableAdapterManager.SkupinyTableAdapter = Nothing
        Me.TableAdapterManager.Sluzby1TableAdapter = Nothing
        Me.TableAdapterManager.SluzbyKosikTableAdapter = Nothing
        Me.TableAdapterManager.SluzbySoupis2TableAdapter = Nothing
        Me.TableAdapterManager.SluzbySoupis3TableAdapter = Nothing
        Me.TableAdapterManager.SluzbySoupisTableAdapter = Nothing
        Me.TableAdapterManager.SluzbyTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VaP2TableAdapter = Nothing
        Me.TableAdapterManager.VaP3TableAdapter = Nothing
        Me.TableAdapterManager.VaPImportTableAdapter = Nothing
        Me.TableAdapterManager.Zastavarna2TableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaImportTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPrevodVaPTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPropadTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaSmlTypTableAdapter = Nothing
        '
        'InfoFyTableAdapter
        '
        Me.InfoFyTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodSkupinyTableAdapter
        '
        Me.MaloobchodSkupinyTableAdapter.ClearBeforeFill = True
        '
        'NastaveniTableAdapter
        '
        Me.NastaveniTableAdapter.ClearBeforeFill = True
        '
        'OpravneniTableAdapter
        '
        Me.OpravneniTableAdapter.ClearBeforeFill = True
        '
        'NastaveniBindingSource
        '
        Me.NastaveniBindingSource.DataMember = "Nastaveni"
        Me.NastaveniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'InfoFyBindingSource
        '
        Me.InfoFyBindingSource.DataMember = "InfoFy"
        Me.InfoFyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodNahledSumTableAdapter
        '
        Me.MaloobchodNahledSumTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodZrusitBindingSource
        '
        Me.MaloobchodZrusitBindingSource.DataMember = "MaloobchodZrusit"
        Me.MaloobchodZrusitBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodZrusitTableAdapter
        '
        Me.MaloobchodZrusitTableAdapter.ClearBeforeFill = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.resultLabel, Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 540)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.TabIndex = 1513
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'resultLabel
        '
        Me.resultLabel.Name = "resultLabel"
        Me.resultLabel.Size = New System.Drawing.Size(72, 17)
        Me.resultLabel.Text = "Průběh akce"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.MarqueeAnimationSpeed = 5
        Me.ToolStripProgressBar1.Maximum = 5
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(200, 16)
        Me.ToolStripProgressBar1.Step = 1
        '
        'PreviewVaP1
        '
        Me.PreviewVaP1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PreviewVaP1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PreviewVaP1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PreviewVaP1.Document = Me.PrintVaP1
        Me.PreviewVaP1.Enabled = True
        Me.PreviewVaP1.Icon = CType(resources.GetObject("PreviewVaP1.Icon"), System.Drawing.Icon)
        Me.PreviewVaP1.Name = "PrintPreviewDialog4"
        Me.PreviewVaP1.Visible = False
        '
        'PageDialogVaP1
        '
        Me.PageDialogVaP1.Document = Me.PrintVaP1
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MUpravy, Me.MSeznamy, Me.TiskToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip2.TabIndex = 1514
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'MUpravy
        '
        Me.MUpravy.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MPoznamka, Me.MZrusit})
        Me.MUpravy.Name = "MUpravy"
        Me.MUpravy.Size = New System.Drawing.Size(56, 20)
        Me.MUpravy.Text = "Úpravy"
        '
        'MPoznamka
        '
        Me.MPoznamka.Name = "MPoznamka"
        Me.MPoznamka.Size = New System.Drawing.Size(162, 22)
        Me.MPoznamka.Text = "Vložit poznámku"
        '
        'MZrusit
        '
        Me.MZrusit.Name = "MZrusit"
        Me.MZrusit.Size = New System.Drawing.Size(162, 22)
        Me.MZrusit.Text = "Zrušit zboží"
        '
        'MSeznamy
        '
        Me.MSeznamy.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSkupiny, Me.MDodavatel})
        Me.MSeznamy.Name = "MSeznamy"
        Me.MSeznamy.Size = New System.Drawing.Size(66, 20)
        Me.MSeznamy.Text = "Seznamy"
        '
        'MSkupiny
        '
        Me.MSkupiny.Name = "MSkupiny"
        Me.MSkupiny.Size = New System.Drawing.Size(133, 22)
        Me.MSkupiny.Text = "Skupiny"
        '
        'MDodavatel
        '
        Me.MDodavatel.Name = "MDodavatel"
        Me.MDodavatel.Size = New System.Drawing.Size(133, 22)
        Me.MDodavatel.Text = "Dodavatelé"
        '
        'TiskToolStripMenuItem
        '
        Me.TiskToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZbožíSklademToolStripMenuItem})
        Me.TiskToolStripMenuItem.Name = "TiskToolStripMenuItem"
        Me.TiskToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.TiskToolStripMenuItem.Text = "Tisk"
        '
        'ZbožíSklademToolStripMenuItem
        '
        Me.ZbožíSklademToolStripMenuItem.Name = "ZbožíSklademToolStripMenuItem"
        Me.ZbožíSklademToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ZbožíSklademToolStripMenuItem.Text = "Zboží skladem"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.tlPrecenit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 40)
        Me.Panel1.TabIndex = 1515
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(266, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 30)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Skladová karta"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(114, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(146, 30)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Dodavatelská faktura"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'tlPrecenit
        '
        Me.tlPrecenit.Location = New System.Drawing.Point(8, 5)
        Me.tlPrecenit.Name = "tlPrecenit"
        Me.tlPrecenit.Size = New System.Drawing.Size(100, 30)
        Me.tlPrecenit.TabIndex = 2
        Me.tlPrecenit.Text = "Příjem zboží"
        Me.tlPrecenit.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'MaloobchodSkladBindingSource
        '
        Me.MaloobchodSkladBindingSource.DataMember = "MaloobchodSklad"
        Me.MaloobchodSkladBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodSkladTableAdapter
        '
        Me.MaloobchodSkladTableAdapter.ClearBeforeFill = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog4"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'MaloobchodSoupis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip2
        Me.Name = "MaloobchodSoupis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Maloobchod-Sklad"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.MaloobchodNahledSumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpravneniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodSkupinyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodNahledBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodZrusitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.MaloobchodSkladBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
