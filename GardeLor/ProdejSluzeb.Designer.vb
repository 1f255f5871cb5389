<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProdejSluzeb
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet
        Me.SluzbyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SluzbyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.SluzbyTableAdapter
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
        Me.SluzbyDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DokladSluzby = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Sluzby2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtPopis = New System.Windows.Forms.Label
        Me.dtSluzba = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.ZasFiltrovat = New System.Windows.Forms.Button
        Me.ZDatumOd = New System.Windows.Forms.DateTimePicker
        Me.ZDatumDo = New System.Windows.Forms.DateTimePicker
        Me.tPopis = New System.Windows.Forms.ComboBox
        Me.SluzbySoupis2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tSluzba = New System.Windows.Forms.ComboBox
        Me.T4 = New System.Windows.Forms.TextBox
        Me.ZasVamazFiltr = New System.Windows.Forms.Button
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip
        Me.MSeznamy = New System.Windows.Forms.ToolStripMenuItem
        Me.Sluzby2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Sluzby2TableAdapter
        Me.SluzbySoupis2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.SluzbySoupis2TableAdapter
        Me.SluzbySoupis1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SluzbySoupis1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.SluzbySoupis1TableAdapter
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SluzbyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SluzbyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.Sluzby2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SluzbySoupis2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip2.SuspendLayout()
        CType(Me.SluzbySoupis1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SluzbyBindingSource
        '
        Me.SluzbyBindingSource.DataMember = "Sluzby"
        Me.SluzbyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'SluzbyTableAdapter
        '
        Me.SluzbyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AdresarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DnuZastavy1TableAdapter = Nothing
        Me.TableAdapterManager.DnuZastavyTableAdapter = Nothing
        Me.TableAdapterManager.Dochazka2TableAdapter = Nothing
        Me.TableAdapterManager.DochazkaTableAdapter = Nothing
        Me.TableAdapterManager.ID_CislaTableAdapter = Nothing
        Me.TableAdapterManager.InfoFyTableAdapter = Nothing
        Me.TableAdapterManager.Komise2TableAdapter = Nothing
        Me.TableAdapterManager.Maloobchod1TableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodDodavateleTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodKosikTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodNovyTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodPredmetTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodSkupiny1TableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodSkupinyTableAdapter = Nothing
        Me.TableAdapterManager.MaloobchodZrusitTableAdapter = Nothing
        Me.TableAdapterManager.NastaveniTableAdapter = Nothing
        Me.TableAdapterManager.OpravneniTableAdapter = Nothing
        Me.TableAdapterManager.PokladnaPoznamkyTableAdapter = Nothing
        Me.TableAdapterManager.PokladnaTableAdapter = Nothing
        Me.TableAdapterManager.SkupinyTableAdapter = Nothing
        Me.TableAdapterManager.Sluzby1TableAdapter = Nothing
        Me.TableAdapterManager.SluzbyKosikTableAdapter = Nothing
        Me.TableAdapterManager.SluzbySoupis2TableAdapter = Nothing
        Me.TableAdapterManager.SluzbySoupis3TableAdapter = Nothing
        Me.TableAdapterManager.SluzbySoupisTableAdapter = Nothing
        Me.TableAdapterManager.SluzbyTableAdapter = Me.SluzbyTableAdapter
        Me.TableAdapterManager.UpdateOrder = GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VaP2TableAdapter = Nothing
        Me.TableAdapterManager.Zastavarna2TableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPrevodVaPTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPropadTableAdapter = Nothing
        '
        'SluzbyDataGridView
        '
        Me.SluzbyDataGridView.AllowUserToAddRows = False
        Me.SluzbyDataGridView.AllowUserToDeleteRows = False
        Me.SluzbyDataGridView.AutoGenerateColumns = False
        Me.SluzbyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SluzbyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DokladSluzby, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn1})
        Me.SluzbyDataGridView.DataSource = Me.SluzbyBindingSource
        Me.SluzbyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SluzbyDataGridView.Location = New System.Drawing.Point(0, 24)
        Me.SluzbyDataGridView.Name = "SluzbyDataGridView"
        Me.SluzbyDataGridView.ReadOnly = True
        Me.SluzbyDataGridView.Size = New System.Drawing.Size(784, 419)
        Me.SluzbyDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ID-Sluzby"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 40
        '
        'DokladSluzby
        '
        Me.DokladSluzby.DataPropertyName = "DokladSluzby"
        Me.DokladSluzby.HeaderText = "Doklad"
        Me.DokladSluzby.Name = "DokladSluzby"
        Me.DokladSluzby.Width = 60
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Nazev"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Služba"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Produkt"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Popis"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 130
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Datum prodeje"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Datum prodeje"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Kusu"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Ks"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Cena za ks"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "C0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn7.HeaderText = "Kč/ks"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Cena celkem"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn9.HeaderText = "Celkem"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Poznamka"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Poznamka"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.Control
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.TextBox3)
        Me.Panel6.Controls.Add(Me.dtPopis)
        Me.Panel6.Controls.Add(Me.dtSluzba)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.ZasFiltrovat)
        Me.Panel6.Controls.Add(Me.ZDatumOd)
        Me.Panel6.Controls.Add(Me.ZDatumDo)
        Me.Panel6.Controls.Add(Me.tPopis)
        Me.Panel6.Controls.Add(Me.tSluzba)
        Me.Panel6.Controls.Add(Me.T4)
        Me.Panel6.Controls.Add(Me.ZasVamazFiltr)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(0, 443)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(784, 119)
        Me.Panel6.TabIndex = 1512
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(586, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 1296
        Me.Label3.Text = "Kusů"
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sluzby2BindingSource, "Kusu1", True))
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox3.Location = New System.Drawing.Point(623, 39)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(128, 20)
        Me.TextBox3.TabIndex = 1295
        Me.TextBox3.TabStop = False
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Sluzby2BindingSource
        '
        Me.Sluzby2BindingSource.DataMember = "Sluzby2"
        Me.Sluzby2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'dtPopis
        '
        Me.dtPopis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtPopis.AutoSize = True
        Me.dtPopis.BackColor = System.Drawing.SystemColors.Control
        Me.dtPopis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.dtPopis.Location = New System.Drawing.Point(361, 41)
        Me.dtPopis.Name = "dtPopis"
        Me.dtPopis.Size = New System.Drawing.Size(33, 13)
        Me.dtPopis.TabIndex = 1287
        Me.dtPopis.Text = "Popis"
        '
        'dtSluzba
        '
        Me.dtSluzba.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtSluzba.AutoSize = True
        Me.dtSluzba.BackColor = System.Drawing.SystemColors.Control
        Me.dtSluzba.ForeColor = System.Drawing.SystemColors.ControlText
        Me.dtSluzba.Location = New System.Drawing.Point(145, 43)
        Me.dtSluzba.Name = "dtSluzba"
        Me.dtSluzba.Size = New System.Drawing.Size(39, 13)
        Me.dtSluzba.TabIndex = 1286
        Me.dtSluzba.Text = "Služba"
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(580, 70)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(37, 13)
        Me.Label19.TabIndex = 1285
        Me.Label19.Text = "Prodej"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(349, 69)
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
        Me.Label12.Location = New System.Drawing.Point(139, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 1282
        Me.Label12.Text = "Od data"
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
        'ZDatumOd
        '
        Me.ZDatumOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZDatumOd.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ZDatumOd.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ZDatumOd.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.ZDatumOd.Location = New System.Drawing.Point(190, 66)
        Me.ZDatumOd.Name = "ZDatumOd"
        Me.ZDatumOd.Size = New System.Drawing.Size(140, 20)
        Me.ZDatumOd.TabIndex = 1274
        Me.ZDatumOd.Value = New Date(2011, 4, 30, 0, 0, 0, 0)
        '
        'ZDatumDo
        '
        Me.ZDatumDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZDatumDo.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ZDatumDo.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ZDatumDo.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.ZDatumDo.Location = New System.Drawing.Point(400, 67)
        Me.ZDatumDo.Name = "ZDatumDo"
        Me.ZDatumDo.Size = New System.Drawing.Size(140, 20)
        Me.ZDatumDo.TabIndex = 1273
        Me.ZDatumDo.Value = New Date(2011, 4, 30, 0, 0, 0, 0)
        '
        'tPopis
        '
        Me.tPopis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tPopis.BackColor = System.Drawing.SystemColors.Window
        Me.tPopis.DataSource = Me.SluzbySoupis2BindingSource
        Me.tPopis.DisplayMember = "Produkt"
        Me.tPopis.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tPopis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tPopis.FormattingEnabled = True
        Me.tPopis.Location = New System.Drawing.Point(400, 38)
        Me.tPopis.Name = "tPopis"
        Me.tPopis.Size = New System.Drawing.Size(140, 21)
        Me.tPopis.TabIndex = 6
        Me.tPopis.ValueMember = "Produkt"
        '
        'SluzbySoupis2BindingSource
        '
        Me.SluzbySoupis2BindingSource.DataMember = "SluzbySoupis2"
        Me.SluzbySoupis2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'tSluzba
        '
        Me.tSluzba.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tSluzba.BackColor = System.Drawing.SystemColors.Window
        Me.tSluzba.DataSource = Me.SluzbySoupis1BindingSource
        Me.tSluzba.DisplayMember = "Nazev"
        Me.tSluzba.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.tSluzba.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tSluzba.FormattingEnabled = True
        Me.tSluzba.Location = New System.Drawing.Point(190, 38)
        Me.tSluzba.Name = "tSluzba"
        Me.tSluzba.Size = New System.Drawing.Size(140, 21)
        Me.tSluzba.TabIndex = 5
        Me.tSluzba.ValueMember = "Nazev"
        '
        'T4
        '
        Me.T4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T4.BackColor = System.Drawing.SystemColors.Control
        Me.T4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sluzby2BindingSource, "c3", True))
        Me.T4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.T4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T4.Location = New System.Drawing.Point(623, 65)
        Me.T4.Multiline = True
        Me.T4.Name = "T4"
        Me.T4.ReadOnly = True
        Me.T4.Size = New System.Drawing.Size(128, 20)
        Me.T4.TabIndex = 1257
        Me.T4.TabStop = False
        Me.T4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSeznamy})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip2.TabIndex = 1515
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'MSeznamy
        '
        Me.MSeznamy.Name = "MSeznamy"
        Me.MSeznamy.Size = New System.Drawing.Size(61, 20)
        Me.MSeznamy.Text = "Skupiny"
        '
        'Sluzby2TableAdapter
        '
        Me.Sluzby2TableAdapter.ClearBeforeFill = True
        '
        'SluzbySoupis2TableAdapter
        '
        Me.SluzbySoupis2TableAdapter.ClearBeforeFill = True
        '
        'SluzbySoupis1BindingSource
        '
        Me.SluzbySoupis1BindingSource.DataMember = "SluzbySoupis1"
        Me.SluzbySoupis1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'SluzbySoupis1TableAdapter
        '
        Me.SluzbySoupis1TableAdapter.ClearBeforeFill = True
        '
        'ProdejSluzeb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.SluzbyDataGridView)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Controls.Add(Me.Panel6)
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "ProdejSluzeb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prodej služeb"
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SluzbyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SluzbyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.Sluzby2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SluzbySoupis2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        CType(Me.SluzbySoupis1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _MyDatabase_1DataSet As GardeLor._MyDatabase_1DataSet
    Friend WithEvents SluzbyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SluzbyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.SluzbyTableAdapter
    Friend WithEvents TableAdapterManager As GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents SluzbyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents dtPopis As System.Windows.Forms.Label
    Friend WithEvents dtSluzba As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ZasFiltrovat As System.Windows.Forms.Button
    Friend WithEvents ZDatumOd As System.Windows.Forms.DateTimePicker
    Friend WithEvents ZDatumDo As System.Windows.Forms.DateTimePicker
    Friend WithEvents tPopis As System.Windows.Forms.ComboBox
    Friend WithEvents tSluzba As System.Windows.Forms.ComboBox
    Friend WithEvents T4 As System.Windows.Forms.TextBox
    Friend WithEvents ZasVamazFiltr As System.Windows.Forms.Button
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents MSeznamy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sluzby2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sluzby2TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.Sluzby2TableAdapter
    Friend WithEvents SluzbySoupis2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SluzbySoupis2TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.SluzbySoupis2TableAdapter
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DokladSluzby As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SluzbySoupis1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SluzbySoupis1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.SluzbySoupis1TableAdapter
End Class
