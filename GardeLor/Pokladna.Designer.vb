<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pokladna
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pokladna))
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tSumPok = New System.Windows.Forms.TextBox()
        Me.PokladnaSumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.PokladnuFiltrovat = New System.Windows.Forms.Button()
        Me.PokladnuVamazFiltr = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.FiltrObdobi = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.FiltrTyp = New System.Windows.Forms.ComboBox()
        Me.FiltrDoklad = New System.Windows.Forms.TextBox()
        Me.FiltrUctoval = New System.Windows.Forms.ComboBox()
        Me.OpravneniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FiltrSmlouva = New System.Windows.Forms.TextBox()
        Me.DatetOdPokladna = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FiltrStav = New System.Windows.Forms.ComboBox()
        Me.PokladnaTISK = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DatetDoPokladna = New System.Windows.Forms.DateTimePicker()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.NovýToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiskDokladuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FreeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PokladnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PokladnaTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaTableAdapter()
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager()
        Me.OpravneniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.OpravneniTableAdapter()
        Me.PokladnaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.resultLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PageSetupDialog3 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog3 = New System.Windows.Forms.PrintPreviewDialog()
        Me.InfoFyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InfoFyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.NastaveniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NastaveniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PokladnasumTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PokladnasumTableAdapter()
        Me.Panel3.SuspendLayout()
        CType(Me.PokladnaSumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpravneniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PokladnaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.tSumPok)
        Me.Panel3.Controls.Add(Me.PokladnuFiltrovat)
        Me.Panel3.Controls.Add(Me.PokladnuVamazFiltr)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.FiltrObdobi)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.FiltrTyp)
        Me.Panel3.Controls.Add(Me.FiltrDoklad)
        Me.Panel3.Controls.Add(Me.FiltrUctoval)
        Me.Panel3.Controls.Add(Me.FiltrSmlouva)
        Me.Panel3.Controls.Add(Me.DatetOdPokladna)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.FiltrStav)
        Me.Panel3.Controls.Add(Me.PokladnaTISK)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.DatetDoPokladna)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 437)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(792, 107)
        Me.Panel3.TabIndex = 1303
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(625, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 1393
        Me.Label2.Text = "Celkem"
        '
        'tSumPok
        '
        Me.tSumPok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tSumPok.BackColor = System.Drawing.SystemColors.Window
        Me.tSumPok.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PokladnaSumBindingSource, "Sum", True))
        Me.tSumPok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.tSumPok.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tSumPok.Location = New System.Drawing.Point(676, 72)
        Me.tSumPok.Name = "tSumPok"
        Me.tSumPok.Size = New System.Drawing.Size(96, 20)
        Me.tSumPok.TabIndex = 1392
        Me.tSumPok.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PokladnaSumBindingSource
        '
        Me.PokladnaSumBindingSource.DataMember = "PokladnaSum"
        Me.PokladnaSumBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PokladnuFiltrovat
        '
        Me.PokladnuFiltrovat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PokladnuFiltrovat.BackColor = System.Drawing.SystemColors.Control
        Me.PokladnuFiltrovat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PokladnuFiltrovat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PokladnuFiltrovat.Location = New System.Drawing.Point(159, 14)
        Me.PokladnuFiltrovat.Name = "PokladnuFiltrovat"
        Me.PokladnuFiltrovat.Size = New System.Drawing.Size(50, 25)
        Me.PokladnuFiltrovat.TabIndex = 1391
        Me.PokladnuFiltrovat.Text = "OK"
        Me.PokladnuFiltrovat.UseVisualStyleBackColor = False
        '
        'PokladnuVamazFiltr
        '
        Me.PokladnuVamazFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PokladnuVamazFiltr.BackColor = System.Drawing.SystemColors.Control
        Me.PokladnuVamazFiltr.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PokladnuVamazFiltr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PokladnuVamazFiltr.Location = New System.Drawing.Point(159, 42)
        Me.PokladnuVamazFiltr.Name = "PokladnuVamazFiltr"
        Me.PokladnuVamazFiltr.Size = New System.Drawing.Size(50, 25)
        Me.PokladnuVamazFiltr.TabIndex = 1390
        Me.PokladnuVamazFiltr.Text = "X"
        Me.PokladnuVamazFiltr.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(442, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 13)
        Me.Label11.TabIndex = 1388
        Me.Label11.Text = "Období"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FiltrObdobi
        '
        Me.FiltrObdobi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FiltrObdobi.BackColor = System.Drawing.SystemColors.Window
        Me.FiltrObdobi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.FiltrObdobi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FiltrObdobi.FormattingEnabled = True
        Me.FiltrObdobi.Items.AddRange(New Object() {"Den", "Týden", "Měsíc", "Dva měsíce", "Pololetí", "Rok"})
        Me.FiltrObdobi.Location = New System.Drawing.Point(491, 19)
        Me.FiltrObdobi.Name = "FiltrObdobi"
        Me.FiltrObdobi.Size = New System.Drawing.Size(120, 21)
        Me.FiltrObdobi.TabIndex = 1387
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(250, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 13)
        Me.Label6.TabIndex = 1375
        Me.Label6.Text = "Typ"
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(411, 51)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(74, 13)
        Me.Label24.TabIndex = 1386
        Me.Label24.Text = "Smlouva číslo"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(625, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 13)
        Me.Label5.TabIndex = 1376
        Me.Label5.Text = "Od"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(418, 75)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 13)
        Me.Label13.TabIndex = 1385
        Me.Label13.Text = "Doklad číslo"
        '
        'FiltrTyp
        '
        Me.FiltrTyp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FiltrTyp.DisplayMember = "Poznamky"
        Me.FiltrTyp.FormattingEnabled = True
        Me.FiltrTyp.Items.AddRange(New Object() {"Zastavárna", "VaP", "Maloobchod", "Komise", "Ostatní"})
        Me.FiltrTyp.Location = New System.Drawing.Point(281, 18)
        Me.FiltrTyp.Name = "FiltrTyp"
        Me.FiltrTyp.Size = New System.Drawing.Size(119, 21)
        Me.FiltrTyp.TabIndex = 1303
        Me.FiltrTyp.ValueMember = "Poznamky"
        '
        'FiltrDoklad
        '
        Me.FiltrDoklad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FiltrDoklad.BackColor = System.Drawing.SystemColors.Window
        Me.FiltrDoklad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FiltrDoklad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FiltrDoklad.Location = New System.Drawing.Point(491, 72)
        Me.FiltrDoklad.Name = "FiltrDoklad"
        Me.FiltrDoklad.Size = New System.Drawing.Size(120, 20)
        Me.FiltrDoklad.TabIndex = 1384
        Me.FiltrDoklad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FiltrUctoval
        '
        Me.FiltrUctoval.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FiltrUctoval.DataSource = Me.OpravneniBindingSource
        Me.FiltrUctoval.DisplayMember = "Jmeno"
        Me.FiltrUctoval.FormattingEnabled = True
        Me.FiltrUctoval.Location = New System.Drawing.Point(281, 72)
        Me.FiltrUctoval.Name = "FiltrUctoval"
        Me.FiltrUctoval.Size = New System.Drawing.Size(119, 21)
        Me.FiltrUctoval.TabIndex = 1304
        Me.FiltrUctoval.ValueMember = "ID"
        '
        'OpravneniBindingSource
        '
        Me.OpravneniBindingSource.DataMember = "Opravneni"
        Me.OpravneniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'FiltrSmlouva
        '
        Me.FiltrSmlouva.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FiltrSmlouva.BackColor = System.Drawing.SystemColors.Window
        Me.FiltrSmlouva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FiltrSmlouva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FiltrSmlouva.Location = New System.Drawing.Point(491, 46)
        Me.FiltrSmlouva.Name = "FiltrSmlouva"
        Me.FiltrSmlouva.Size = New System.Drawing.Size(120, 20)
        Me.FiltrSmlouva.TabIndex = 1383
        Me.FiltrSmlouva.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DatetOdPokladna
        '
        Me.DatetOdPokladna.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatetOdPokladna.Location = New System.Drawing.Point(652, 18)
        Me.DatetOdPokladna.Name = "DatetOdPokladna"
        Me.DatetOdPokladna.Size = New System.Drawing.Size(120, 20)
        Me.DatetOdPokladna.TabIndex = 1299
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(246, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 1382
        Me.Label1.Text = "Stav"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(231, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 1377
        Me.Label4.Text = "Účtoval"
        '
        'FiltrStav
        '
        Me.FiltrStav.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FiltrStav.DisplayMember = "Poznamky"
        Me.FiltrStav.FormattingEnabled = True
        Me.FiltrStav.Items.AddRange(New Object() {"Vklad", "Výběr"})
        Me.FiltrStav.Location = New System.Drawing.Point(281, 45)
        Me.FiltrStav.Name = "FiltrStav"
        Me.FiltrStav.Size = New System.Drawing.Size(119, 21)
        Me.FiltrStav.TabIndex = 1381
        Me.FiltrStav.ValueMember = "Poznamky"
        '
        'PokladnaTISK
        '
        Me.PokladnaTISK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PokladnaTISK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PokladnaTISK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PokladnaTISK.Location = New System.Drawing.Point(159, 70)
        Me.PokladnaTISK.Name = "PokladnaTISK"
        Me.PokladnaTISK.Size = New System.Drawing.Size(50, 25)
        Me.PokladnaTISK.TabIndex = 1288
        Me.PokladnaTISK.Text = "Tisk "
        Me.PokladnaTISK.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(625, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 13)
        Me.Label7.TabIndex = 1380
        Me.Label7.Text = "Do"
        '
        'DatetDoPokladna
        '
        Me.DatetDoPokladna.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatetDoPokladna.Location = New System.Drawing.Point(652, 46)
        Me.DatetDoPokladna.Name = "DatetDoPokladna"
        Me.DatetDoPokladna.Size = New System.Drawing.Size(120, 20)
        Me.DatetDoPokladna.TabIndex = 1298
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NovýToolStripMenuItem, Me.TiskDokladuToolStripMenuItem, Me.FreeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(792, 30)
        Me.MenuStrip1.TabIndex = 1309
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'NovýToolStripMenuItem
        '
        Me.NovýToolStripMenuItem.AutoSize = False
        Me.NovýToolStripMenuItem.Name = "NovýToolStripMenuItem"
        Me.NovýToolStripMenuItem.Size = New System.Drawing.Size(83, 30)
        Me.NovýToolStripMenuItem.Text = "Nový záznam"
        '
        'TiskDokladuToolStripMenuItem
        '
        Me.TiskDokladuToolStripMenuItem.AutoSize = False
        Me.TiskDokladuToolStripMenuItem.Name = "TiskDokladuToolStripMenuItem"
        Me.TiskDokladuToolStripMenuItem.Size = New System.Drawing.Size(77, 30)
        Me.TiskDokladuToolStripMenuItem.Text = "Tisk dokladu"
        '
        'FreeToolStripMenuItem
        '
        Me.FreeToolStripMenuItem.Name = "FreeToolStripMenuItem"
        Me.FreeToolStripMenuItem.Text = "Free"
        '
        'PokladnaBindingSource
        '
        Me.PokladnaBindingSource.DataMember = "Pokladna"
        Me.PokladnaBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'PokladnaTableAdapter
        '
        Me.PokladnaTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.InfoFyTableAdapter = Nothing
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
        Me.TableAdapterManager.MaloobchodSkupinyTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodZrusitTableAdapter = Nothing
        Me.TableAdapterManager.NastaveniTableAdapter = Nothing
        Me.TableAdapterManager.OpravneniTableAdapter = Me.OpravneniTableAdapter
        Me.TableAdapterManager.Pokladna1TableAdapter = Nothing
        Me.TableAdapterManager.PokladnaImportTableAdapter = Nothing
        Me.TableAdapterManager.PokladnaPoznamkyTableAdapter = Nothing
        Me.TableAdapterManager.PokladnaTableAdapter = Me.PokladnaTableAdapter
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
        'OpravneniTableAdapter
        '
        Me.OpravneniTableAdapter.ClearBeforeFill = True
        '
        'PokladnaDataGridView
        '
        Me.PokladnaDataGridView.AllowUserToAddRows = False
        Me.PokladnaDataGridView.AllowUserToDeleteRows = False
        Me.PokladnaDataGridView.AutoGenerateColumns = False
        Me.PokladnaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PokladnaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.PokladnaDataGridView.DataSource = Me.PokladnaBindingSource
        Me.PokladnaDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PokladnaDataGridView.Location = New System.Drawing.Point(0, 30)
        Me.PokladnaDataGridView.Name = "PokladnaDataGridView"
        Me.PokladnaDataGridView.ReadOnly = True
        Me.PokladnaDataGridView.Size = New System.Drawing.Size(792, 407)
        Me.PokladnaDataGridView.TabIndex = 1311
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID-Pokladny"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 30
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TypPlatbyPokladna"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Typ"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CisloDokladuPokladna"
        Me.DataGridViewTextBoxColumn3.HeaderText = "PD č."
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CisloSmluvPokladna"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Smlouva"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DatumZaplaceniPokladna"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Datum vystavení"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CastkaPokladna"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn6.HeaderText = "Částka"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "NaPokladnePokladna"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn7.HeaderText = "Na pokladně"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PoznamkaPokladna"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Poznámka"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 200
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "UctovalPokladna"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Účtoval"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "StavPokladna"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Stav"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 60
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.resultLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 544)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(792, 22)
        Me.StatusStrip1.TabIndex = 1392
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
        'resultLabel
        '
        Me.resultLabel.Name = "resultLabel"
        Me.resultLabel.Size = New System.Drawing.Size(62, 17)
        Me.resultLabel.Text = "Nahrávám"
        '
        'PageSetupDialog3
        '
        Me.PageSetupDialog3.Document = Me.PrintDocument3
        '
        'PrintDocument3
        '
        '
        'PrintPreviewDialog3
        '
        Me.PrintPreviewDialog3.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog3.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog3.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog3.Document = Me.PrintDocument3
        Me.PrintPreviewDialog3.Enabled = True
        Me.PrintPreviewDialog3.Icon = CType(resources.GetObject("PrintPreviewDialog3.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog3.Name = "PrintPreviewDialog3"
        Me.PrintPreviewDialog3.Visible = False
        '
        'InfoFyBindingSource
        '
        Me.InfoFyBindingSource.DataMember = "InfoFy"
        Me.InfoFyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'InfoFyTableAdapter
        '
        Me.InfoFyTableAdapter.ClearBeforeFill = True
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'PrintDocument1
        '
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'NastaveniBindingSource
        '
        Me.NastaveniBindingSource.DataMember = "Nastaveni"
        Me.NastaveniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'NastaveniTableAdapter
        '
        Me.NastaveniTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'PokladnasumTableAdapter
        '
        Me.PokladnasumTableAdapter.ClearBeforeFill = True
        '
        'Pokladna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.PokladnaDataGridView)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Pokladna"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pokladna"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PokladnaSumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpravneniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PokladnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PokladnaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DatetDoPokladna As System.Windows.Forms.DateTimePicker
    Friend WithEvents PokladnaTISK As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DatetOdPokladna As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FiltrUctoval As System.Windows.Forms.ComboBox
    Friend WithEvents FiltrTyp As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents NovýToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiskDokladuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _MyDatabase_1DataSet As GardeLor._MyDatabase_1DataSet
    Friend WithEvents PokladnaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PokladnaTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaTableAdapter
    Friend WithEvents TableAdapterManager As GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents PokladnaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FiltrStav As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents FiltrDoklad As System.Windows.Forms.TextBox
    Friend WithEvents FiltrSmlouva As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents FiltrObdobi As System.Windows.Forms.ComboBox
    Friend WithEvents OpravneniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.OpravneniTableAdapter
    Friend WithEvents OpravneniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PokladnuFiltrovat As System.Windows.Forms.Button
    Friend WithEvents PokladnuVamazFiltr As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents resultLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PageSetupDialog3 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDocument3 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog3 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents InfoFyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InfoFyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents NastaveniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NastaveniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tSumPok As System.Windows.Forms.TextBox
    Friend WithEvents PokladnaSumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PokladnasumTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.PokladnasumTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
