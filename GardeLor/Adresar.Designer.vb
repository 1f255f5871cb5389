<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Adresar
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
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.P7 = New System.Windows.Forms.Panel()
        Me.P6 = New System.Windows.Forms.Panel()
        Me.P5 = New System.Windows.Forms.Panel()
        Me.P4 = New System.Windows.Forms.Panel()
        Me.P3 = New System.Windows.Forms.Panel()
        Me.P2 = New System.Windows.Forms.Panel()
        Me.P1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Z3 = New System.Windows.Forms.Button()
        Me.tAktivni3 = New System.Windows.Forms.TextBox()
        Me.tAktivni2 = New System.Windows.Forms.TextBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.tUkoncene3 = New System.Windows.Forms.TextBox()
        Me.tUkoncene2 = New System.Windows.Forms.TextBox()
        Me.AdresarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tPropadle = New System.Windows.Forms.TextBox()
        Me.tPrevedeneVaP = New System.Windows.Forms.TextBox()
        Me.tAktivni1 = New System.Windows.Forms.TextBox()
        Me.tUkoncene1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Novy = New System.Windows.Forms.ToolStripMenuItem()
        Me.Upravit = New System.Windows.Forms.ToolStripMenuItem()
        Me.FillToolStrip = New System.Windows.Forms.ToolStrip()
        Me.AdrRC = New System.Windows.Forms.ToolStripLabel()
        Me.Param1ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.AdrPrijmeni = New System.Windows.Forms.ToolStripLabel()
        Me.Param2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdresarDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrijmeniAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JmenoAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PoznamkaAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PocetSmluvAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VIPAdresarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdresarTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.AdresarTableAdapter()
        Me.NastaveniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter()
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager()
        Me.NastaveniBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZakaznikSouctyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZakaznikSouctyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZakaznikSouctyTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Zrusit = New System.Windows.Forms.Button()
        Me.IDAdresar1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDAdresar1TableAdapter()
        Me.IDAdresar1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GBZakaznik = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.A72 = New System.Windows.Forms.TextBox()
        Me.A71 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.A51 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.A9 = New System.Windows.Forms.TextBox()
        Me.A11 = New System.Windows.Forms.TextBox()
        Me.A10 = New System.Windows.Forms.TextBox()
        Me.A8 = New System.Windows.Forms.TextBox()
        Me.A3 = New System.Windows.Forms.TextBox()
        Me.A7 = New System.Windows.Forms.TextBox()
        Me.A6 = New System.Windows.Forms.TextBox()
        Me.A5 = New System.Windows.Forms.TextBox()
        Me.A4 = New System.Windows.Forms.TextBox()
        Me.HodnoceniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HodnoceniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.HodnoceniTableAdapter()
        Me.ChVip = New System.Windows.Forms.ComboBox()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdresarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.FillToolStrip.SuspendLayout()
        CType(Me.AdresarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NastaveniBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZakaznikSouctyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDAdresar1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBZakaznik.SuspendLayout()
        CType(Me.HodnoceniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(460, 457)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 13)
        Me.Label19.TabIndex = 1444
        Me.Label19.Text = "OK"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(627, 457)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 13)
        Me.Label18.TabIndex = 1443
        Me.Label18.Text = "STOP"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.Location = New System.Drawing.Point(522, 454)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(74, 16)
        Me.Label37.TabIndex = 1441
        Me.Label37.Text = "Hodnocení"
        '
        'P7
        '
        Me.P7.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P7.ForeColor = System.Drawing.Color.Maroon
        Me.P7.Location = New System.Drawing.Point(632, 473)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(27, 17)
        Me.P7.TabIndex = 1440
        '
        'P6
        '
        Me.P6.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P6.Location = New System.Drawing.Point(603, 473)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(27, 17)
        Me.P6.TabIndex = 1439
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5.Location = New System.Drawing.Point(574, 473)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(27, 17)
        Me.P5.TabIndex = 1438
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P4.Location = New System.Drawing.Point(545, 473)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(27, 17)
        Me.P4.TabIndex = 1437
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P3.Location = New System.Drawing.Point(516, 473)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(27, 17)
        Me.P3.TabIndex = 1436
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P2.Location = New System.Drawing.Point(487, 473)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(27, 17)
        Me.P2.TabIndex = 1435
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1.Location = New System.Drawing.Point(458, 473)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(27, 17)
        Me.P1.TabIndex = 1434
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(27, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 13)
        Me.Label9.TabIndex = 1433
        Me.Label9.Text = "Aktivní bez poplatku"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(30, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 13)
        Me.Label7.TabIndex = 1432
        Me.Label7.Text = "Aktivní prodloužené"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 214)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(121, 13)
        Me.Label3.TabIndex = 1431
        Me.Label3.Text = "Ukončené bez poplatku"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 188)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 13)
        Me.Label2.TabIndex = 1430
        Me.Label2.Text = "Ukončené prodloužené"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(83, 110)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(49, 13)
        Me.Label35.TabIndex = 1429
        Me.Label35.Text = "Propadlé"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(75, 162)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(57, 13)
        Me.Label34.TabIndex = 1428
        Me.Label34.Text = "Ukončené"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(91, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 13)
        Me.Label33.TabIndex = 1427
        Me.Label33.Text = "Aktivní"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(34, 136)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(98, 13)
        Me.Label32.TabIndex = 1426
        Me.Label32.Text = "Převedené do VaP"
        '
        'Z3
        '
        Me.Z3.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Z3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Z3.ForeColor = System.Drawing.Color.White
        Me.Z3.Location = New System.Drawing.Point(722, 436)
        Me.Z3.Name = "Z3"
        Me.Z3.Size = New System.Drawing.Size(50, 25)
        Me.Z3.TabIndex = 11
        Me.Z3.Text = "Uložit"
        Me.Z3.UseVisualStyleBackColor = False
        Me.Z3.Visible = False
        '
        'tAktivni3
        '
        Me.tAktivni3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tAktivni3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tAktivni3.Location = New System.Drawing.Point(138, 79)
        Me.tAktivni3.Multiline = True
        Me.tAktivni3.Name = "tAktivni3"
        Me.tAktivni3.ReadOnly = True
        Me.tAktivni3.Size = New System.Drawing.Size(146, 20)
        Me.tAktivni3.TabIndex = 1414
        '
        'tAktivni2
        '
        Me.tAktivni2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tAktivni2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tAktivni2.Location = New System.Drawing.Point(138, 53)
        Me.tAktivni2.Multiline = True
        Me.tAktivni2.Name = "tAktivni2"
        Me.tAktivni2.ReadOnly = True
        Me.tAktivni2.Size = New System.Drawing.Size(146, 20)
        Me.tAktivni2.TabIndex = 1413
        '
        'TrackBar1
        '
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.Location = New System.Drawing.Point(457, 496)
        Me.TrackBar1.Maximum = 6
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(201, 45)
        Me.TrackBar1.TabIndex = 1405
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tUkoncene3
        '
        Me.tUkoncene3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tUkoncene3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tUkoncene3.Location = New System.Drawing.Point(138, 209)
        Me.tUkoncene3.Multiline = True
        Me.tUkoncene3.Name = "tUkoncene3"
        Me.tUkoncene3.ReadOnly = True
        Me.tUkoncene3.Size = New System.Drawing.Size(146, 20)
        Me.tUkoncene3.TabIndex = 1412
        '
        'tUkoncene2
        '
        Me.tUkoncene2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tUkoncene2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tUkoncene2.Location = New System.Drawing.Point(138, 183)
        Me.tUkoncene2.Multiline = True
        Me.tUkoncene2.Name = "tUkoncene2"
        Me.tUkoncene2.ReadOnly = True
        Me.tUkoncene2.Size = New System.Drawing.Size(146, 20)
        Me.tUkoncene2.TabIndex = 1411
        '
        'AdresarBindingSource
        '
        Me.AdresarBindingSource.DataMember = "Adresar"
        Me.AdresarBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'tPropadle
        '
        Me.tPropadle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPropadle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tPropadle.Location = New System.Drawing.Point(138, 105)
        Me.tPropadle.Multiline = True
        Me.tPropadle.Name = "tPropadle"
        Me.tPropadle.ReadOnly = True
        Me.tPropadle.Size = New System.Drawing.Size(146, 20)
        Me.tPropadle.TabIndex = 1404
        '
        'tPrevedeneVaP
        '
        Me.tPrevedeneVaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPrevedeneVaP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tPrevedeneVaP.Location = New System.Drawing.Point(138, 131)
        Me.tPrevedeneVaP.Multiline = True
        Me.tPrevedeneVaP.Name = "tPrevedeneVaP"
        Me.tPrevedeneVaP.ReadOnly = True
        Me.tPrevedeneVaP.Size = New System.Drawing.Size(146, 20)
        Me.tPrevedeneVaP.TabIndex = 1410
        '
        'tAktivni1
        '
        Me.tAktivni1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tAktivni1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tAktivni1.Location = New System.Drawing.Point(138, 27)
        Me.tAktivni1.Multiline = True
        Me.tAktivni1.Name = "tAktivni1"
        Me.tAktivni1.ReadOnly = True
        Me.tAktivni1.Size = New System.Drawing.Size(146, 20)
        Me.tAktivni1.TabIndex = 1406
        '
        'tUkoncene1
        '
        Me.tUkoncene1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tUkoncene1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tUkoncene1.Location = New System.Drawing.Point(138, 157)
        Me.tUkoncene1.Multiline = True
        Me.tUkoncene1.Name = "tUkoncene1"
        Me.tUkoncene1.ReadOnly = True
        Me.tUkoncene1.Size = New System.Drawing.Size(146, 20)
        Me.tUkoncene1.TabIndex = 1403
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.tAktivni3)
        Me.GroupBox2.Controls.Add(Me.tAktivni2)
        Me.GroupBox2.Controls.Add(Me.tPropadle)
        Me.GroupBox2.Controls.Add(Me.tAktivni1)
        Me.GroupBox2.Controls.Add(Me.tUkoncene1)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.tPrevedeneVaP)
        Me.GroupBox2.Controls.Add(Me.tUkoncene2)
        Me.GroupBox2.Controls.Add(Me.tUkoncene3)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 306)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(302, 249)
        Me.GroupBox2.TabIndex = 1447
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Výsledky v zastavárně"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Novy, Me.Upravit})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 30)
        Me.MenuStrip1.TabIndex = 1449
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Novy
        '
        Me.Novy.AutoSize = False
        Me.Novy.Name = "Novy"
        Me.Novy.Size = New System.Drawing.Size(94, 30)
        Me.Novy.Text = "Nový záznam"
        '
        'Upravit
        '
        Me.Upravit.AutoSize = False
        Me.Upravit.Name = "Upravit"
        Me.Upravit.Size = New System.Drawing.Size(93, 30)
        Me.Upravit.Text = "Upravit záznam"
        '
        'FillToolStrip
        '
        Me.FillToolStrip.BackColor = System.Drawing.SystemColors.Control
        Me.FillToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdrRC, Me.Param1ToolStripTextBox, Me.AdrPrijmeni, Me.Param2ToolStripTextBox, Me.ToolStripSeparator3, Me.FillToolStripButton, Me.ToolStripSeparator1, Me.ToolStripButton1, Me.ToolStripSeparator2})
        Me.FillToolStrip.Location = New System.Drawing.Point(0, 574)
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.Size = New System.Drawing.Size(784, 25)
        Me.FillToolStrip.TabIndex = 1450
        Me.FillToolStrip.Text = "FillToolStrip"
        '
        'AdrRC
        '
        Me.AdrRC.Name = "AdrRC"
        Me.AdrRC.Size = New System.Drawing.Size(56, 22)
        Me.AdrRC.Text = "Rodné č.:"
        '
        'Param1ToolStripTextBox
        '
        Me.Param1ToolStripTextBox.Name = "Param1ToolStripTextBox"
        Me.Param1ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'AdrPrijmeni
        '
        Me.AdrPrijmeni.Name = "AdrPrijmeni"
        Me.AdrPrijmeni.Size = New System.Drawing.Size(54, 22)
        Me.AdrPrijmeni.Text = "Příjmení:"
        '
        'Param2ToolStripTextBox
        '
        Me.Param2ToolStripTextBox.Name = "Param2ToolStripTextBox"
        Me.Param2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'FillToolStripButton
        '
        Me.FillToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Size = New System.Drawing.Size(65, 22)
        Me.FillToolStripButton.Text = "Načíst filtr"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(77, 22)
        Me.ToolStripButton1.Text = "Vymazat filtr"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'AdresarDataGridView
        '
        Me.AdresarDataGridView.AllowUserToAddRows = False
        Me.AdresarDataGridView.AllowUserToDeleteRows = False
        Me.AdresarDataGridView.AutoGenerateColumns = False
        Me.AdresarDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AdresarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AdresarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDAdresarDataGridViewTextBoxColumn, Me.PrijmeniAdresarDataGridViewTextBoxColumn, Me.JmenoAdresarDataGridViewTextBoxColumn, Me.RCAdresarDataGridViewTextBoxColumn, Me.PoznamkaAdresarDataGridViewTextBoxColumn, Me.DatumAdresarDataGridViewTextBoxColumn, Me.PocetSmluvAdresarDataGridViewTextBoxColumn, Me.VIPAdresarDataGridViewTextBoxColumn})
        Me.AdresarDataGridView.DataSource = Me.AdresarBindingSource
        Me.AdresarDataGridView.Location = New System.Drawing.Point(341, 43)
        Me.AdresarDataGridView.Name = "AdresarDataGridView"
        Me.AdresarDataGridView.ReadOnly = True
        Me.AdresarDataGridView.RowHeadersWidth = 20
        Me.AdresarDataGridView.Size = New System.Drawing.Size(431, 386)
        Me.AdresarDataGridView.TabIndex = 1451
        '
        'IDAdresarDataGridViewTextBoxColumn
        '
        Me.IDAdresarDataGridViewTextBoxColumn.DataPropertyName = "ID-Adresar"
        Me.IDAdresarDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDAdresarDataGridViewTextBoxColumn.Name = "IDAdresarDataGridViewTextBoxColumn"
        Me.IDAdresarDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDAdresarDataGridViewTextBoxColumn.Width = 30
        '
        'PrijmeniAdresarDataGridViewTextBoxColumn
        '
        Me.PrijmeniAdresarDataGridViewTextBoxColumn.DataPropertyName = "PrijmeniAdresar"
        Me.PrijmeniAdresarDataGridViewTextBoxColumn.HeaderText = "Přijmení"
        Me.PrijmeniAdresarDataGridViewTextBoxColumn.Name = "PrijmeniAdresarDataGridViewTextBoxColumn"
        Me.PrijmeniAdresarDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrijmeniAdresarDataGridViewTextBoxColumn.Width = 60
        '
        'JmenoAdresarDataGridViewTextBoxColumn
        '
        Me.JmenoAdresarDataGridViewTextBoxColumn.DataPropertyName = "JmenoAdresar"
        Me.JmenoAdresarDataGridViewTextBoxColumn.HeaderText = "Jméno"
        Me.JmenoAdresarDataGridViewTextBoxColumn.Name = "JmenoAdresarDataGridViewTextBoxColumn"
        Me.JmenoAdresarDataGridViewTextBoxColumn.ReadOnly = True
        Me.JmenoAdresarDataGridViewTextBoxColumn.Width = 60
        '
        'RCAdresarDataGridViewTextBoxColumn
        '
        Me.RCAdresarDataGridViewTextBoxColumn.DataPropertyName = "RCAdresar"
        Me.RCAdresarDataGridViewTextBoxColumn.HeaderText = "R.Č."
        Me.RCAdresarDataGridViewTextBoxColumn.Name = "RCAdresarDataGridViewTextBoxColumn"
        Me.RCAdresarDataGridViewTextBoxColumn.ReadOnly = True
        Me.RCAdresarDataGridViewTextBoxColumn.Width = 70
        '
        'PoznamkaAdresarDataGridViewTextBoxColumn
        '
        Me.PoznamkaAdresarDataGridViewTextBoxColumn.DataPropertyName = "PoznamkaAdresar"
        Me.PoznamkaAdresarDataGridViewTextBoxColumn.HeaderText = "Poznámka"
        Me.PoznamkaAdresarDataGridViewTextBoxColumn.Name = "PoznamkaAdresarDataGridViewTextBoxColumn"
        Me.PoznamkaAdresarDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DatumAdresarDataGridViewTextBoxColumn
        '
        Me.DatumAdresarDataGridViewTextBoxColumn.DataPropertyName = "DatumAdresar"
        Me.DatumAdresarDataGridViewTextBoxColumn.HeaderText = "Datum"
        Me.DatumAdresarDataGridViewTextBoxColumn.Name = "DatumAdresarDataGridViewTextBoxColumn"
        Me.DatumAdresarDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumAdresarDataGridViewTextBoxColumn.Width = 70
        '
        'PocetSmluvAdresarDataGridViewTextBoxColumn
        '
        Me.PocetSmluvAdresarDataGridViewTextBoxColumn.DataPropertyName = "PocetSmluvAdresar"
        Me.PocetSmluvAdresarDataGridViewTextBoxColumn.HeaderText = "Smluv"
        Me.PocetSmluvAdresarDataGridViewTextBoxColumn.Name = "PocetSmluvAdresarDataGridViewTextBoxColumn"
        Me.PocetSmluvAdresarDataGridViewTextBoxColumn.ReadOnly = True
        Me.PocetSmluvAdresarDataGridViewTextBoxColumn.Width = 50
        '
        'VIPAdresarDataGridViewTextBoxColumn
        '
        Me.VIPAdresarDataGridViewTextBoxColumn.DataPropertyName = "VIPAdresar"
        Me.VIPAdresarDataGridViewTextBoxColumn.HeaderText = "VIP"
        Me.VIPAdresarDataGridViewTextBoxColumn.Name = "VIPAdresarDataGridViewTextBoxColumn"
        Me.VIPAdresarDataGridViewTextBoxColumn.ReadOnly = True
        Me.VIPAdresarDataGridViewTextBoxColumn.Width = 30
        '
        'AdresarTableAdapter
        '
        Me.AdresarTableAdapter.ClearBeforeFill = True
        '
        'NastaveniTableAdapter
        '
        Me.NastaveniTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Adresar1TableAdapter = Nothing
        Me.TableAdapterManager.AdresarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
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
        Me.TableAdapterManager.OpravneniTableAdapter = Nothing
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
        'NastaveniBindingSource1
        '
        Me.NastaveniBindingSource1.DataMember = "Nastaveni"
        Me.NastaveniBindingSource1.DataSource = Me._MyDatabase_1DataSet
        '
        'ZakaznikSouctyBindingSource
        '
        Me.ZakaznikSouctyBindingSource.DataMember = "ZakaznikSoucty"
        Me.ZakaznikSouctyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZakaznikSouctyTableAdapter
        '
        Me.ZakaznikSouctyTableAdapter.ClearBeforeFill = True
        '
        'Zrusit
        '
        Me.Zrusit.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Zrusit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Zrusit.ForeColor = System.Drawing.Color.White
        Me.Zrusit.Location = New System.Drawing.Point(341, 436)
        Me.Zrusit.Name = "Zrusit"
        Me.Zrusit.Size = New System.Drawing.Size(50, 25)
        Me.Zrusit.TabIndex = 12
        Me.Zrusit.Text = "Zrušit"
        Me.Zrusit.UseVisualStyleBackColor = False
        Me.Zrusit.Visible = False
        '
        'IDAdresar1TableAdapter
        '
        Me.IDAdresar1TableAdapter.ClearBeforeFill = True
        '
        'IDAdresar1BindingSource
        '
        Me.IDAdresar1BindingSource.DataMember = "IDAdresar1"
        Me.IDAdresar1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'GBZakaznik
        '
        Me.GBZakaznik.Controls.Add(Me.ChVip)
        Me.GBZakaznik.Controls.Add(Me.Label14)
        Me.GBZakaznik.Controls.Add(Me.Label13)
        Me.GBZakaznik.Controls.Add(Me.A72)
        Me.GBZakaznik.Controls.Add(Me.A71)
        Me.GBZakaznik.Controls.Add(Me.Label12)
        Me.GBZakaznik.Controls.Add(Me.Label20)
        Me.GBZakaznik.Controls.Add(Me.Label1)
        Me.GBZakaznik.Controls.Add(Me.Label11)
        Me.GBZakaznik.Controls.Add(Me.Label10)
        Me.GBZakaznik.Controls.Add(Me.Label8)
        Me.GBZakaznik.Controls.Add(Me.Label6)
        Me.GBZakaznik.Controls.Add(Me.Label5)
        Me.GBZakaznik.Controls.Add(Me.Label4)
        Me.GBZakaznik.Controls.Add(Me.Label16)
        Me.GBZakaznik.Controls.Add(Me.A51)
        Me.GBZakaznik.Controls.Add(Me.Label17)
        Me.GBZakaznik.Controls.Add(Me.A9)
        Me.GBZakaznik.Controls.Add(Me.A11)
        Me.GBZakaznik.Controls.Add(Me.A10)
        Me.GBZakaznik.Controls.Add(Me.A8)
        Me.GBZakaznik.Controls.Add(Me.A3)
        Me.GBZakaznik.Controls.Add(Me.A7)
        Me.GBZakaznik.Controls.Add(Me.A6)
        Me.GBZakaznik.Controls.Add(Me.A5)
        Me.GBZakaznik.Controls.Add(Me.A4)
        Me.GBZakaznik.Location = New System.Drawing.Point(20, 43)
        Me.GBZakaznik.Name = "GBZakaznik"
        Me.GBZakaznik.Size = New System.Drawing.Size(302, 262)
        Me.GBZakaznik.TabIndex = 1454
        Me.GBZakaznik.TabStop = False
        Me.GBZakaznik.Text = "Zákazník"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(23, 140)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 13)
        Me.Label14.TabIndex = 1455
        Me.Label14.Text = "Místo nar."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 117)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 1454
        Me.Label13.Text = "Platnost OP"
        '
        'A72
        '
        Me.A72.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "MistoNarozeniAdresar", True))
        Me.A72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A72.Location = New System.Drawing.Point(82, 137)
        Me.A72.Name = "A72"
        Me.A72.ReadOnly = True
        Me.A72.Size = New System.Drawing.Size(202, 20)
        Me.A72.TabIndex = 7
        '
        'A71
        '
        Me.A71.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "OPPlatnostDoAdresar", True))
        Me.A71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A71.Location = New System.Drawing.Point(82, 114)
        Me.A71.Name = "A71"
        Me.A71.ReadOnly = True
        Me.A71.Size = New System.Drawing.Size(202, 20)
        Me.A71.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(191, 186)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 1452
        Me.Label12.Text = "PSČ"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(52, 232)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 13)
        Me.Label20.TabIndex = 1445
        Me.Label20.Text = "VIP"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(171, 232)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 1425
        Me.Label1.Text = "Smlouvy"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(22, 208)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 1424
        Me.Label11.Text = "Poznámky"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(29, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 13)
        Me.Label10.TabIndex = 1423
        Me.Label10.Text = "Číslo OP"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(40, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 1422
        Me.Label8.Text = "Jméno"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(42, 185)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 1421
        Me.Label6.Text = "Město"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(47, 163)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 1420
        Me.Label5.Text = "Ulice"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(174, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 1419
        Me.Label4.Text = "Vydal"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(30, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 1418
        Me.Label16.Text = "Příjmení"
        '
        'A51
        '
        Me.A51.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "PocetSmluvAdresar", True))
        Me.A51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A51.Location = New System.Drawing.Point(219, 229)
        Me.A51.Name = "A51"
        Me.A51.ReadOnly = True
        Me.A51.Size = New System.Drawing.Size(65, 20)
        Me.A51.TabIndex = 1408
        Me.A51.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(13, 25)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 13)
        Me.Label17.TabIndex = 1417
        Me.Label17.Text = "Rodné číslo"
        '
        'A9
        '
        Me.A9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "MestoAdresar", True))
        Me.A9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A9.Location = New System.Drawing.Point(82, 183)
        Me.A9.Name = "A9"
        Me.A9.ReadOnly = True
        Me.A9.Size = New System.Drawing.Size(101, 20)
        Me.A9.TabIndex = 9
        '
        'A11
        '
        Me.A11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "PoznamkaAdresar", True))
        Me.A11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A11.Location = New System.Drawing.Point(82, 206)
        Me.A11.Name = "A11"
        Me.A11.ReadOnly = True
        Me.A11.Size = New System.Drawing.Size(202, 20)
        Me.A11.TabIndex = 11
        '
        'A10
        '
        Me.A10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "PSCAdresar", True))
        Me.A10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A10.Location = New System.Drawing.Point(219, 183)
        Me.A10.Name = "A10"
        Me.A10.ReadOnly = True
        Me.A10.Size = New System.Drawing.Size(65, 20)
        Me.A10.TabIndex = 10
        '
        'A8
        '
        Me.A8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "UliceAdresar", True))
        Me.A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A8.Location = New System.Drawing.Point(82, 160)
        Me.A8.Name = "A8"
        Me.A8.ReadOnly = True
        Me.A8.Size = New System.Drawing.Size(202, 20)
        Me.A8.TabIndex = 8
        '
        'A3
        '
        Me.A3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "RCAdresar", True))
        Me.A3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A3.Location = New System.Drawing.Point(82, 22)
        Me.A3.Name = "A3"
        Me.A3.ReadOnly = True
        Me.A3.Size = New System.Drawing.Size(202, 20)
        Me.A3.TabIndex = 1
        '
        'A7
        '
        Me.A7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "OPVydalAdresar", True))
        Me.A7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A7.Location = New System.Drawing.Point(208, 91)
        Me.A7.Name = "A7"
        Me.A7.ReadOnly = True
        Me.A7.Size = New System.Drawing.Size(76, 20)
        Me.A7.TabIndex = 5
        '
        'A6
        '
        Me.A6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "OPAdresar", True))
        Me.A6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A6.Location = New System.Drawing.Point(82, 91)
        Me.A6.Name = "A6"
        Me.A6.ReadOnly = True
        Me.A6.Size = New System.Drawing.Size(86, 20)
        Me.A6.TabIndex = 4
        '
        'A5
        '
        Me.A5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "JmenoAdresar", True))
        Me.A5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A5.Location = New System.Drawing.Point(82, 68)
        Me.A5.Name = "A5"
        Me.A5.ReadOnly = True
        Me.A5.Size = New System.Drawing.Size(202, 20)
        Me.A5.TabIndex = 3
        '
        'A4
        '
        Me.A4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "PrijmeniAdresar", True))
        Me.A4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.A4.Location = New System.Drawing.Point(82, 45)
        Me.A4.Name = "A4"
        Me.A4.ReadOnly = True
        Me.A4.Size = New System.Drawing.Size(202, 20)
        Me.A4.TabIndex = 2
        '
        'HodnoceniBindingSource
        '
        Me.HodnoceniBindingSource.DataMember = "Hodnoceni"
        Me.HodnoceniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'HodnoceniTableAdapter
        '
        Me.HodnoceniTableAdapter.ClearBeforeFill = True
        '
        'ChVip
        '
        Me.ChVip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdresarBindingSource, "VIPAdresar", True))
        Me.ChVip.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.AdresarBindingSource, "VIPAdresar", True))
        Me.ChVip.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AdresarBindingSource, "VIPAdresar", True))
        Me.ChVip.Enabled = False
        Me.ChVip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChVip.FormattingEnabled = True
        Me.ChVip.Items.AddRange(New Object() {"ne", "ano"})
        Me.ChVip.Location = New System.Drawing.Point(82, 229)
        Me.ChVip.Name = "ChVip"
        Me.ChVip.Size = New System.Drawing.Size(83, 21)
        Me.ChVip.TabIndex = 1467
        '
        'Adresar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(784, 599)
        Me.Controls.Add(Me.GBZakaznik)
        Me.Controls.Add(Me.Zrusit)
        Me.Controls.Add(Me.AdresarDataGridView)
        Me.Controls.Add(Me.FillToolStrip)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.P7)
        Me.Controls.Add(Me.P6)
        Me.Controls.Add(Me.P5)
        Me.Controls.Add(Me.Z3)
        Me.Controls.Add(Me.P4)
        Me.Controls.Add(Me.P3)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.P1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.GroupBox2)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(800, 638)
        Me.MinimumSize = New System.Drawing.Size(800, 638)
        Me.Name = "Adresar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Adresář"
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdresarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        CType(Me.AdresarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NastaveniBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZakaznikSouctyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDAdresar1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBZakaznik.ResumeLayout(False)
        Me.GBZakaznik.PerformLayout()
        CType(Me.HodnoceniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents P7 As System.Windows.Forms.Panel
    Friend WithEvents P6 As System.Windows.Forms.Panel
    Friend WithEvents P5 As System.Windows.Forms.Panel
    Friend WithEvents P4 As System.Windows.Forms.Panel
    Friend WithEvents P3 As System.Windows.Forms.Panel
    Friend WithEvents P2 As System.Windows.Forms.Panel
    Friend WithEvents P1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Z3 As System.Windows.Forms.Button
    Friend WithEvents tAktivni3 As System.Windows.Forms.TextBox
    Friend WithEvents tAktivni2 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents tUkoncene3 As System.Windows.Forms.TextBox
    Friend WithEvents tUkoncene2 As System.Windows.Forms.TextBox
    Friend WithEvents tPropadle As System.Windows.Forms.TextBox
    Friend WithEvents tPrevedeneVaP As System.Windows.Forms.TextBox
    Friend WithEvents tAktivni1 As System.Windows.Forms.TextBox
    Friend WithEvents tUkoncene1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Novy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _MyDatabase_1DataSet As GardeLor._MyDatabase_1DataSet
    Friend WithEvents FillToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents AdrRC As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Param1ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents AdrPrijmeni As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Param2ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AdresarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AdresarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AdresarTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.AdresarTableAdapter
    Friend WithEvents TableAdapterManager As GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents NastaveniBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents NastaveniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Upravit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IDAdresarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrijmeniAdresarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JmenoAdresarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RCAdresarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PoznamkaAdresarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumAdresarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PocetSmluvAdresarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VIPAdresarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZakaznikSouctyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZakaznikSouctyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.ZakaznikSouctyTableAdapter
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Zrusit As System.Windows.Forms.Button
    Friend WithEvents IDAdresar1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.IDAdresar1TableAdapter
    Friend WithEvents IDAdresar1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GBZakaznik As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents A72 As System.Windows.Forms.TextBox
    Friend WithEvents A71 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents A51 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents A9 As System.Windows.Forms.TextBox
    Friend WithEvents A11 As System.Windows.Forms.TextBox
    Friend WithEvents A10 As System.Windows.Forms.TextBox
    Friend WithEvents A8 As System.Windows.Forms.TextBox
    Friend WithEvents A3 As System.Windows.Forms.TextBox
    Friend WithEvents A7 As System.Windows.Forms.TextBox
    Friend WithEvents A6 As System.Windows.Forms.TextBox
    Friend WithEvents A5 As System.Windows.Forms.TextBox
    Friend WithEvents A4 As System.Windows.Forms.TextBox
    Friend WithEvents HodnoceniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HodnoceniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.HodnoceniTableAdapter
    Friend WithEvents ChVip As System.Windows.Forms.ComboBox
End Class
