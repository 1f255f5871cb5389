<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MaloobchodKarta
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KusuMalXDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalBezDPHXDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalDPHXDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalSDPHXDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalBezDPHcXDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalDPHcXDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalSDPHcXDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalBezDPHXDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalDPHXDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalSPDHXDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalDPHcXDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalSDPHcXDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaloobchodProdej1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.MaloobchodSklademBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KusuMalXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalBezDPHXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalDPHXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalSDPHXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalBezDPHcXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalDPHcXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalSDPHcXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalBezDPHXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalDPHXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalSPDHXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalDPHcXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalSDPHcXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaloobchodSkladem1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.MaloobchodProdejBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tlPrecenit = New System.Windows.Forms.Button()
        Me.MaloobchodSklademTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSklademTableAdapter()
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager()
        Me.MaloobchodSkladem1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkladem1TableAdapter()
        Me.MaloobchodProdejTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodProdejTableAdapter()
        Me.MaloobchodProdej1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodProdej1TableAdapter()
        Me.NastaveniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter()
        Me.NastaveniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpravneniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.OpravneniTableAdapter()
        Me.OpravneniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumNakupuMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.PoznamkaMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Poznamka2MalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaCisloMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UctovalMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDMalDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumNakupuMalDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumProdejeMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PredmetMalDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KusuMalDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalBezDPHDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalDPHDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalSDPHDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalDPHcDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NakupMalSDPHcDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalDPHDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalSPDHDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalDPHcDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PoznamkaMalDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DokladMalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UctovalMalDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaCisloMalDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Poznamka2MalDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodProdej1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodSklademBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodSkladem1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodProdejBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpravneniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView3, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 40)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(784, 522)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.KusuMalXDataGridViewTextBoxColumn1, Me.NakupMalBezDPHXDataGridViewTextBoxColumn1, Me.NakupMalDPHXDataGridViewTextBoxColumn1, Me.NakupMalSDPHXDataGridViewTextBoxColumn1, Me.NakupMalBezDPHcXDataGridViewTextBoxColumn1, Me.NakupMalDPHcXDataGridViewTextBoxColumn1, Me.NakupMalSDPHcXDataGridViewTextBoxColumn1, Me.ProdejMalBezDPHXDataGridViewTextBoxColumn1, Me.ProdejMalDPHXDataGridViewTextBoxColumn1, Me.ProdejMalSPDHXDataGridViewTextBoxColumn1, Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn1, Me.ProdejMalDPHcXDataGridViewTextBoxColumn1, Me.ProdejMalSDPHcXDataGridViewTextBoxColumn1})
        Me.DataGridView4.DataSource = Me.MaloobchodProdej1BindingSource
        Me.DataGridView4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView4.Location = New System.Drawing.Point(5, 432)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.RowHeadersWidth = 20
        Me.DataGridView4.Size = New System.Drawing.Size(774, 85)
        Me.DataGridView4.TabIndex = 6
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "CELKEM"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 260
        '
        'KusuMalXDataGridViewTextBoxColumn1
        '
        Me.KusuMalXDataGridViewTextBoxColumn1.DataPropertyName = "KusuMalX"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.KusuMalXDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.KusuMalXDataGridViewTextBoxColumn1.HeaderText = "Kusů"
        Me.KusuMalXDataGridViewTextBoxColumn1.Name = "KusuMalXDataGridViewTextBoxColumn1"
        Me.KusuMalXDataGridViewTextBoxColumn1.ReadOnly = True
        Me.KusuMalXDataGridViewTextBoxColumn1.Width = 50
        '
        'NakupMalBezDPHXDataGridViewTextBoxColumn1
        '
        Me.NakupMalBezDPHXDataGridViewTextBoxColumn1.DataPropertyName = "NakupMalBezDPHX"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C4"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.NakupMalBezDPHXDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle2
        Me.NakupMalBezDPHXDataGridViewTextBoxColumn1.HeaderText = "Nákup za ks bez DPH"
        Me.NakupMalBezDPHXDataGridViewTextBoxColumn1.Name = "NakupMalBezDPHXDataGridViewTextBoxColumn1"
        Me.NakupMalBezDPHXDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NakupMalBezDPHXDataGridViewTextBoxColumn1.Width = 90
        '
        'NakupMalDPHXDataGridViewTextBoxColumn1
        '
        Me.NakupMalDPHXDataGridViewTextBoxColumn1.DataPropertyName = "NakupMalDPHX"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C4"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.NakupMalDPHXDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle3
        Me.NakupMalDPHXDataGridViewTextBoxColumn1.HeaderText = "Nákup za ks DPH"
        Me.NakupMalDPHXDataGridViewTextBoxColumn1.Name = "NakupMalDPHXDataGridViewTextBoxColumn1"
        Me.NakupMalDPHXDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NakupMalDPHXDataGridViewTextBoxColumn1.Width = 90
        '
        'NakupMalSDPHXDataGridViewTextBoxColumn1
        '
        Me.NakupMalSDPHXDataGridViewTextBoxColumn1.DataPropertyName = "NakupMalSDPHX"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.Format = "C1"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.NakupMalSDPHXDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle4
        Me.NakupMalSDPHXDataGridViewTextBoxColumn1.HeaderText = "Nákup za ks s DPH"
        Me.NakupMalSDPHXDataGridViewTextBoxColumn1.Name = "NakupMalSDPHXDataGridViewTextBoxColumn1"
        Me.NakupMalSDPHXDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NakupMalSDPHXDataGridViewTextBoxColumn1.Width = 90
        '
        'NakupMalBezDPHcXDataGridViewTextBoxColumn1
        '
        Me.NakupMalBezDPHcXDataGridViewTextBoxColumn1.DataPropertyName = "NakupMalBezDPHcX"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C4"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.NakupMalBezDPHcXDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.NakupMalBezDPHcXDataGridViewTextBoxColumn1.HeaderText = "Nákup celkem bez DPH "
        Me.NakupMalBezDPHcXDataGridViewTextBoxColumn1.Name = "NakupMalBezDPHcXDataGridViewTextBoxColumn1"
        Me.NakupMalBezDPHcXDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NakupMalBezDPHcXDataGridViewTextBoxColumn1.Width = 90
        '
        'NakupMalDPHcXDataGridViewTextBoxColumn1
        '
        Me.NakupMalDPHcXDataGridViewTextBoxColumn1.DataPropertyName = "NakupMalDPHcX"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "C4"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.NakupMalDPHcXDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle6
        Me.NakupMalDPHcXDataGridViewTextBoxColumn1.HeaderText = "Nákup celkem DPH"
        Me.NakupMalDPHcXDataGridViewTextBoxColumn1.Name = "NakupMalDPHcXDataGridViewTextBoxColumn1"
        Me.NakupMalDPHcXDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NakupMalDPHcXDataGridViewTextBoxColumn1.Width = 90
        '
        'NakupMalSDPHcXDataGridViewTextBoxColumn1
        '
        Me.NakupMalSDPHcXDataGridViewTextBoxColumn1.DataPropertyName = "NakupMalSDPHcX"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle7.Format = "C1"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.NakupMalSDPHcXDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle7
        Me.NakupMalSDPHcXDataGridViewTextBoxColumn1.HeaderText = "Nákup celkem s DPH"
        Me.NakupMalSDPHcXDataGridViewTextBoxColumn1.Name = "NakupMalSDPHcXDataGridViewTextBoxColumn1"
        Me.NakupMalSDPHcXDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NakupMalSDPHcXDataGridViewTextBoxColumn1.Width = 90
        '
        'ProdejMalBezDPHXDataGridViewTextBoxColumn1
        '
        Me.ProdejMalBezDPHXDataGridViewTextBoxColumn1.DataPropertyName = "ProdejMalBezDPHX"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C4"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.ProdejMalBezDPHXDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle8
        Me.ProdejMalBezDPHXDataGridViewTextBoxColumn1.HeaderText = "Prodej za ks bez DPH"
        Me.ProdejMalBezDPHXDataGridViewTextBoxColumn1.Name = "ProdejMalBezDPHXDataGridViewTextBoxColumn1"
        Me.ProdejMalBezDPHXDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ProdejMalBezDPHXDataGridViewTextBoxColumn1.Width = 90
        '
        'ProdejMalDPHXDataGridViewTextBoxColumn1
        '
        Me.ProdejMalDPHXDataGridViewTextBoxColumn1.DataPropertyName = "ProdejMalDPHX"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "C4"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.ProdejMalDPHXDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle9
        Me.ProdejMalDPHXDataGridViewTextBoxColumn1.HeaderText = "Prodej za ks DPH"
        Me.ProdejMalDPHXDataGridViewTextBoxColumn1.Name = "ProdejMalDPHXDataGridViewTextBoxColumn1"
        Me.ProdejMalDPHXDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ProdejMalDPHXDataGridViewTextBoxColumn1.Width = 90
        '
        'ProdejMalSPDHXDataGridViewTextBoxColumn1
        '
        Me.ProdejMalSPDHXDataGridViewTextBoxColumn1.DataPropertyName = "ProdejMalSPDHX"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.Format = "C4"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.ProdejMalSPDHXDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle10
        Me.ProdejMalSPDHXDataGridViewTextBoxColumn1.HeaderText = "Prodej za ks s DPH"
        Me.ProdejMalSPDHXDataGridViewTextBoxColumn1.Name = "ProdejMalSPDHXDataGridViewTextBoxColumn1"
        Me.ProdejMalSPDHXDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ProdejMalSPDHXDataGridViewTextBoxColumn1.Width = 90
        '
        'ProdejMalBezDPHcXDataGridViewTextBoxColumn1
        '
        Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn1.DataPropertyName = "ProdejMalBezDPHcX"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "C4"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle11
        Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn1.HeaderText = "Prodej celkem bez DPH"
        Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn1.Name = "ProdejMalBezDPHcXDataGridViewTextBoxColumn1"
        Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn1.Width = 90
        '
        'ProdejMalDPHcXDataGridViewTextBoxColumn1
        '
        Me.ProdejMalDPHcXDataGridViewTextBoxColumn1.DataPropertyName = "ProdejMalDPHcX"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "C4"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.ProdejMalDPHcXDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle12
        Me.ProdejMalDPHcXDataGridViewTextBoxColumn1.HeaderText = "Prodej celkem DPH"
        Me.ProdejMalDPHcXDataGridViewTextBoxColumn1.Name = "ProdejMalDPHcXDataGridViewTextBoxColumn1"
        Me.ProdejMalDPHcXDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ProdejMalDPHcXDataGridViewTextBoxColumn1.Width = 90
        '
        'ProdejMalSDPHcXDataGridViewTextBoxColumn1
        '
        Me.ProdejMalSDPHcXDataGridViewTextBoxColumn1.DataPropertyName = "ProdejMalSDPHcX"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle13.Format = "C1"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.ProdejMalSDPHcXDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle13
        Me.ProdejMalSDPHcXDataGridViewTextBoxColumn1.HeaderText = "Prodej celkem s DPH"
        Me.ProdejMalSDPHcXDataGridViewTextBoxColumn1.Name = "ProdejMalSDPHcXDataGridViewTextBoxColumn1"
        Me.ProdejMalSDPHcXDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ProdejMalSDPHcXDataGridViewTextBoxColumn1.Width = 90
        '
        'MaloobchodProdej1BindingSource
        '
        Me.MaloobchodProdej1BindingSource.DataMember = "MaloobchodProdej1"
        Me.MaloobchodProdej1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(5, 243)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(774, 40)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Prodáno"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDMalDataGridViewTextBoxColumn, Me.DatumNakupuMalDataGridViewTextBoxColumn, Me.PredmetMalDataGridViewTextBoxColumn, Me.KusuMalDataGridViewTextBoxColumn, Me.NakupMalBezDPHDataGridViewTextBoxColumn, Me.NakupMalDPHDataGridViewTextBoxColumn, Me.NakupMalSDPHDataGridViewTextBoxColumn, Me.NakupMalBezDPHcDataGridViewTextBoxColumn, Me.NakupMalDPHcDataGridViewTextBoxColumn, Me.NakupMalSDPHcDataGridViewTextBoxColumn, Me.ProdejMalBezDPHDataGridViewTextBoxColumn, Me.ProdejMalDPHDataGridViewTextBoxColumn, Me.ProdejMalSPDHDataGridViewTextBoxColumn, Me.ProdejMalBezDPHcDataGridViewTextBoxColumn, Me.ProdejMalDPHcDataGridViewTextBoxColumn, Me.ProdejMalSDPHcDataGridViewTextBoxColumn, Me.PoznamkaMalDataGridViewTextBoxColumn, Me.Poznamka2MalDataGridViewTextBoxColumn, Me.FaCisloMalDataGridViewTextBoxColumn, Me.UctovalMalDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.MaloobchodSklademBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(5, 5)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.Size = New System.Drawing.Size(774, 136)
        Me.DataGridView1.TabIndex = 3
        '
        'MaloobchodSklademBindingSource
        '
        Me.MaloobchodSklademBindingSource.DataMember = "MaloobchodSkladem"
        Me.MaloobchodSklademBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.KusuMalXDataGridViewTextBoxColumn, Me.NakupMalBezDPHXDataGridViewTextBoxColumn, Me.NakupMalDPHXDataGridViewTextBoxColumn, Me.NakupMalSDPHXDataGridViewTextBoxColumn, Me.NakupMalBezDPHcXDataGridViewTextBoxColumn, Me.NakupMalDPHcXDataGridViewTextBoxColumn, Me.NakupMalSDPHcXDataGridViewTextBoxColumn, Me.ProdejMalBezDPHXDataGridViewTextBoxColumn, Me.ProdejMalDPHXDataGridViewTextBoxColumn, Me.ProdejMalSPDHXDataGridViewTextBoxColumn, Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn, Me.ProdejMalDPHcXDataGridViewTextBoxColumn, Me.ProdejMalSDPHcXDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.MaloobchodSkladem1BindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(5, 149)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersWidth = 20
        Me.DataGridView2.Size = New System.Drawing.Size(774, 89)
        Me.DataGridView2.TabIndex = 4
        '
        'Column1
        '
        Me.Column1.HeaderText = "CELKEM"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 190
        '
        'KusuMalXDataGridViewTextBoxColumn
        '
        Me.KusuMalXDataGridViewTextBoxColumn.DataPropertyName = "KusuMalX"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.KusuMalXDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.KusuMalXDataGridViewTextBoxColumn.HeaderText = "Kusů"
        Me.KusuMalXDataGridViewTextBoxColumn.Name = "KusuMalXDataGridViewTextBoxColumn"
        Me.KusuMalXDataGridViewTextBoxColumn.ReadOnly = True
        Me.KusuMalXDataGridViewTextBoxColumn.Width = 50
        '
        'NakupMalBezDPHXDataGridViewTextBoxColumn
        '
        Me.NakupMalBezDPHXDataGridViewTextBoxColumn.DataPropertyName = "NakupMalBezDPHX"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "C0"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.NakupMalBezDPHXDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.NakupMalBezDPHXDataGridViewTextBoxColumn.HeaderText = "Nákup za ks bez DPH"
        Me.NakupMalBezDPHXDataGridViewTextBoxColumn.Name = "NakupMalBezDPHXDataGridViewTextBoxColumn"
        Me.NakupMalBezDPHXDataGridViewTextBoxColumn.ReadOnly = True
        Me.NakupMalBezDPHXDataGridViewTextBoxColumn.Width = 90
        '
        'NakupMalDPHXDataGridViewTextBoxColumn
        '
        Me.NakupMalDPHXDataGridViewTextBoxColumn.DataPropertyName = "NakupMalDPHX"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "C0"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.NakupMalDPHXDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.NakupMalDPHXDataGridViewTextBoxColumn.HeaderText = "Nákup za ks DPH"
        Me.NakupMalDPHXDataGridViewTextBoxColumn.Name = "NakupMalDPHXDataGridViewTextBoxColumn"
        Me.NakupMalDPHXDataGridViewTextBoxColumn.ReadOnly = True
        Me.NakupMalDPHXDataGridViewTextBoxColumn.Width = 90
        '
        'NakupMalSDPHXDataGridViewTextBoxColumn
        '
        Me.NakupMalSDPHXDataGridViewTextBoxColumn.DataPropertyName = "NakupMalSDPHX"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle17.Format = "C0"
        Me.NakupMalSDPHXDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.NakupMalSDPHXDataGridViewTextBoxColumn.HeaderText = "Nákup za ks s DPH"
        Me.NakupMalSDPHXDataGridViewTextBoxColumn.Name = "NakupMalSDPHXDataGridViewTextBoxColumn"
        Me.NakupMalSDPHXDataGridViewTextBoxColumn.ReadOnly = True
        Me.NakupMalSDPHXDataGridViewTextBoxColumn.Width = 90
        '
        'NakupMalBezDPHcXDataGridViewTextBoxColumn
        '
        Me.NakupMalBezDPHcXDataGridViewTextBoxColumn.DataPropertyName = "NakupMalBezDPHcX"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "C0"
        Me.NakupMalBezDPHcXDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.NakupMalBezDPHcXDataGridViewTextBoxColumn.HeaderText = "Nákup celkem bez DPH"
        Me.NakupMalBezDPHcXDataGridViewTextBoxColumn.Name = "NakupMalBezDPHcXDataGridViewTextBoxColumn"
        Me.NakupMalBezDPHcXDataGridViewTextBoxColumn.ReadOnly = True
        Me.NakupMalBezDPHcXDataGridViewTextBoxColumn.Width = 90
        '
        'NakupMalDPHcXDataGridViewTextBoxColumn
        '
        Me.NakupMalDPHcXDataGridViewTextBoxColumn.DataPropertyName = "NakupMalDPHcX"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "C0"
        Me.NakupMalDPHcXDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.NakupMalDPHcXDataGridViewTextBoxColumn.HeaderText = "Nákup celkem DPH"
        Me.NakupMalDPHcXDataGridViewTextBoxColumn.Name = "NakupMalDPHcXDataGridViewTextBoxColumn"
        Me.NakupMalDPHcXDataGridViewTextBoxColumn.ReadOnly = True
        Me.NakupMalDPHcXDataGridViewTextBoxColumn.Width = 90
        '
        'NakupMalSDPHcXDataGridViewTextBoxColumn
        '
        Me.NakupMalSDPHcXDataGridViewTextBoxColumn.DataPropertyName = "NakupMalSDPHcX"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle20.Format = "C0"
        Me.NakupMalSDPHcXDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.NakupMalSDPHcXDataGridViewTextBoxColumn.HeaderText = "Nákup celkem s DPH"
        Me.NakupMalSDPHcXDataGridViewTextBoxColumn.Name = "NakupMalSDPHcXDataGridViewTextBoxColumn"
        Me.NakupMalSDPHcXDataGridViewTextBoxColumn.ReadOnly = True
        Me.NakupMalSDPHcXDataGridViewTextBoxColumn.Width = 90
        '
        'ProdejMalBezDPHXDataGridViewTextBoxColumn
        '
        Me.ProdejMalBezDPHXDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalBezDPHX"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "C0"
        Me.ProdejMalBezDPHXDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.ProdejMalBezDPHXDataGridViewTextBoxColumn.HeaderText = "Prodej za ks bez DPH"
        Me.ProdejMalBezDPHXDataGridViewTextBoxColumn.Name = "ProdejMalBezDPHXDataGridViewTextBoxColumn"
        Me.ProdejMalBezDPHXDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdejMalBezDPHXDataGridViewTextBoxColumn.Width = 90
        '
        'ProdejMalDPHXDataGridViewTextBoxColumn
        '
        Me.ProdejMalDPHXDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalDPHX"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "C0"
        Me.ProdejMalDPHXDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.ProdejMalDPHXDataGridViewTextBoxColumn.HeaderText = "Prodej za ks DPH"
        Me.ProdejMalDPHXDataGridViewTextBoxColumn.Name = "ProdejMalDPHXDataGridViewTextBoxColumn"
        Me.ProdejMalDPHXDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdejMalDPHXDataGridViewTextBoxColumn.Width = 90
        '
        'ProdejMalSPDHXDataGridViewTextBoxColumn
        '
        Me.ProdejMalSPDHXDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalSPDHX"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle23.Format = "C0"
        Me.ProdejMalSPDHXDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.ProdejMalSPDHXDataGridViewTextBoxColumn.HeaderText = "Prodej za ks s DPH"
        Me.ProdejMalSPDHXDataGridViewTextBoxColumn.Name = "ProdejMalSPDHXDataGridViewTextBoxColumn"
        Me.ProdejMalSPDHXDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdejMalSPDHXDataGridViewTextBoxColumn.Width = 90
        '
        'ProdejMalBezDPHcXDataGridViewTextBoxColumn
        '
        Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalBezDPHcX"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "C0"
        Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle24
        Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn.HeaderText = "Prodej celkem bez DPH"
        Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn.Name = "ProdejMalBezDPHcXDataGridViewTextBoxColumn"
        Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdejMalBezDPHcXDataGridViewTextBoxColumn.Width = 90
        '
        'ProdejMalDPHcXDataGridViewTextBoxColumn
        '
        Me.ProdejMalDPHcXDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalDPHcX"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "C0"
        Me.ProdejMalDPHcXDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle25
        Me.ProdejMalDPHcXDataGridViewTextBoxColumn.HeaderText = "Prodej celkem DPH"
        Me.ProdejMalDPHcXDataGridViewTextBoxColumn.Name = "ProdejMalDPHcXDataGridViewTextBoxColumn"
        Me.ProdejMalDPHcXDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdejMalDPHcXDataGridViewTextBoxColumn.Width = 90
        '
        'ProdejMalSDPHcXDataGridViewTextBoxColumn
        '
        Me.ProdejMalSDPHcXDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalSDPHcX"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle26.Format = "C0"
        Me.ProdejMalSDPHcXDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle26
        Me.ProdejMalSDPHcXDataGridViewTextBoxColumn.HeaderText = "Prodej celkem s DPH"
        Me.ProdejMalSDPHcXDataGridViewTextBoxColumn.Name = "ProdejMalSDPHcXDataGridViewTextBoxColumn"
        Me.ProdejMalSDPHcXDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdejMalSDPHcXDataGridViewTextBoxColumn.Width = 90
        '
        'MaloobchodSkladem1BindingSource
        '
        Me.MaloobchodSkladem1BindingSource.DataMember = "MaloobchodSkladem1"
        Me.MaloobchodSkladem1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDMalDataGridViewTextBoxColumn1, Me.DatumNakupuMalDataGridViewTextBoxColumn1, Me.DatumProdejeMalDataGridViewTextBoxColumn, Me.PredmetMalDataGridViewTextBoxColumn1, Me.KusuMalDataGridViewTextBoxColumn1, Me.NakupMalBezDPHDataGridViewTextBoxColumn1, Me.NakupMalDPHDataGridViewTextBoxColumn1, Me.NakupMalSDPHDataGridViewTextBoxColumn1, Me.NakupMalBezDPHcDataGridViewTextBoxColumn1, Me.NakupMalDPHcDataGridViewTextBoxColumn1, Me.NakupMalSDPHcDataGridViewTextBoxColumn1, Me.ProdejMalBezDPHDataGridViewTextBoxColumn1, Me.ProdejMalDPHDataGridViewTextBoxColumn1, Me.ProdejMalSPDHDataGridViewTextBoxColumn1, Me.ProdejMalBezDPHcDataGridViewTextBoxColumn1, Me.ProdejMalDPHcDataGridViewTextBoxColumn1, Me.ProdejMalSDPHcDataGridViewTextBoxColumn1, Me.PoznamkaMalDataGridViewTextBoxColumn1, Me.DokladMalDataGridViewTextBoxColumn, Me.UctovalMalDataGridViewTextBoxColumn1, Me.FaCisloMalDataGridViewTextBoxColumn1, Me.Poznamka2MalDataGridViewTextBoxColumn1})
        Me.DataGridView3.DataSource = Me.MaloobchodProdejBindingSource
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(5, 288)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersWidth = 20
        Me.DataGridView3.Size = New System.Drawing.Size(774, 136)
        Me.DataGridView3.TabIndex = 5
        '
        'MaloobchodProdejBindingSource
        '
        Me.MaloobchodProdejBindingSource.DataMember = "MaloobchodProdej"
        Me.MaloobchodProdejBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(3, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Skladem"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Controls.Add(Me.tlPrecenit)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 40)
        Me.Panel1.TabIndex = 1
        '
        'tlPrecenit
        '
        Me.tlPrecenit.Enabled = False
        Me.tlPrecenit.Location = New System.Drawing.Point(105, 6)
        Me.tlPrecenit.Name = "tlPrecenit"
        Me.tlPrecenit.Size = New System.Drawing.Size(77, 30)
        Me.tlPrecenit.TabIndex = 2
        Me.tlPrecenit.Text = "Přecenit"
        Me.tlPrecenit.UseVisualStyleBackColor = True
        '
        'MaloobchodSklademTableAdapter
        '
        Me.MaloobchodSklademTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.MaloobchodSklademTableAdapter = Me.MaloobchodSklademTableAdapter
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
        Me.TableAdapterManager.VaPImportTableAdapter = Nothing
        Me.TableAdapterManager.Zastavarna2TableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaImportTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPrevodVaPTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPropadTableAdapter = Nothing
        '
        'MaloobchodSkladem1TableAdapter
        '
        Me.MaloobchodSkladem1TableAdapter.ClearBeforeFill = True
        '
        'MaloobchodProdejTableAdapter
        '
        Me.MaloobchodProdejTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodProdej1TableAdapter
        '
        Me.MaloobchodProdej1TableAdapter.ClearBeforeFill = True
        '
        'NastaveniTableAdapter
        '
        Me.NastaveniTableAdapter.ClearBeforeFill = True
        '
        'NastaveniBindingSource
        '
        Me.NastaveniBindingSource.DataMember = "Nastaveni"
        Me.NastaveniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'OpravneniTableAdapter
        '
        Me.OpravneniTableAdapter.ClearBeforeFill = True
        '
        'OpravneniBindingSource
        '
        Me.OpravneniBindingSource.DataMember = "Opravneni"
        Me.OpravneniBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'IDMalDataGridViewTextBoxColumn
        '
        Me.IDMalDataGridViewTextBoxColumn.DataPropertyName = "ID-Mal"
        Me.IDMalDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDMalDataGridViewTextBoxColumn.Name = "IDMalDataGridViewTextBoxColumn"
        Me.IDMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDMalDataGridViewTextBoxColumn.Width = 50
        '
        'DatumNakupuMalDataGridViewTextBoxColumn
        '
        Me.DatumNakupuMalDataGridViewTextBoxColumn.DataPropertyName = "DatumNakupuMal"
        Me.DatumNakupuMalDataGridViewTextBoxColumn.HeaderText = "Datum"
        Me.DatumNakupuMalDataGridViewTextBoxColumn.Name = "DatumNakupuMalDataGridViewTextBoxColumn"
        Me.DatumNakupuMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumNakupuMalDataGridViewTextBoxColumn.Width = 70
        '
        'PredmetMalDataGridViewTextBoxColumn
        '
        Me.PredmetMalDataGridViewTextBoxColumn.DataPropertyName = "PredmetMal"
        Me.PredmetMalDataGridViewTextBoxColumn.HeaderText = "Zboží"
        Me.PredmetMalDataGridViewTextBoxColumn.Name = "PredmetMalDataGridViewTextBoxColumn"
        Me.PredmetMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.PredmetMalDataGridViewTextBoxColumn.Width = 70
        '
        'KusuMalDataGridViewTextBoxColumn
        '
        Me.KusuMalDataGridViewTextBoxColumn.DataPropertyName = "KusuMal"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.KusuMalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle27
        Me.KusuMalDataGridViewTextBoxColumn.HeaderText = "Kusů"
        Me.KusuMalDataGridViewTextBoxColumn.Name = "KusuMalDataGridViewTextBoxColumn"
        Me.KusuMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.KusuMalDataGridViewTextBoxColumn.Width = 50
        '
        'NakupMalBezDPHDataGridViewTextBoxColumn
        '
        Me.NakupMalBezDPHDataGridViewTextBoxColumn.DataPropertyName = "NakupMalBezDPH"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "C2"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.NakupMalBezDPHDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle28
        Me.NakupMalBezDPHDataGridViewTextBoxColumn.HeaderText = "Nákup za ks bez DPH"
        Me.NakupMalBezDPHDataGridViewTextBoxColumn.Name = "NakupMalBezDPHDataGridViewTextBoxColumn"
        Me.NakupMalBezDPHDataGridViewTextBoxColumn.ReadOnly = True
        Me.NakupMalBezDPHDataGridViewTextBoxColumn.Width = 90
        '
        'NakupMalDPHDataGridViewTextBoxColumn
        '
        Me.NakupMalDPHDataGridViewTextBoxColumn.DataPropertyName = "NakupMalDPH"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "C2"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.NakupMalDPHDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle29
        Me.NakupMalDPHDataGridViewTextBoxColumn.HeaderText = "Nákup za ks DPH"
        Me.NakupMalDPHDataGridViewTextBoxColumn.Name = "NakupMalDPHDataGridViewTextBoxColumn"
        Me.NakupMalDPHDataGridViewTextBoxColumn.ReadOnly = True
        Me.NakupMalDPHDataGridViewTextBoxColumn.Width = 90
        '
        'NakupMalSDPHDataGridViewTextBoxColumn
        '
        Me.NakupMalSDPHDataGridViewTextBoxColumn.DataPropertyName = "NakupMalSDPH"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle30.Format = "C2"
        DataGridViewCellStyle30.NullValue = Nothing
        Me.NakupMalSDPHDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle30
        Me.NakupMalSDPHDataGridViewTextBoxColumn.HeaderText = "Nákup za ks s DPH"
        Me.NakupMalSDPHDataGridViewTextBoxColumn.Name = "NakupMalSDPHDataGridViewTextBoxColumn"
        Me.NakupMalSDPHDataGridViewTextBoxColumn.ReadOnly = True
        Me.NakupMalSDPHDataGridViewTextBoxColumn.Width = 90
        '
        'NakupMalBezDPHcDataGridViewTextBoxColumn
        '
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn.DataPropertyName = "NakupMalBezDPHc"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "C2"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle31
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn.HeaderText = "Nákup celkem bez DPH"
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn.Name = "NakupMalBezDPHcDataGridViewTextBoxColumn"
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn.ReadOnly = True
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn.Width = 90
        '
        'NakupMalDPHcDataGridViewTextBoxColumn
        '
        Me.NakupMalDPHcDataGridViewTextBoxColumn.DataPropertyName = "NakupMalDPHc"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "C2"
        DataGridViewCellStyle32.NullValue = Nothing
        Me.NakupMalDPHcDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle32
        Me.NakupMalDPHcDataGridViewTextBoxColumn.HeaderText = "Nákup celkem DPH"
        Me.NakupMalDPHcDataGridViewTextBoxColumn.Name = "NakupMalDPHcDataGridViewTextBoxColumn"
        Me.NakupMalDPHcDataGridViewTextBoxColumn.ReadOnly = True
        Me.NakupMalDPHcDataGridViewTextBoxColumn.Width = 90
        '
        'NakupMalSDPHcDataGridViewTextBoxColumn
        '
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.DataPropertyName = "NakupMalSDPHc"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle33.Format = "C2"
        DataGridViewCellStyle33.NullValue = Nothing
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle33
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.HeaderText = "Nákup celkem s DPH"
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.Name = "NakupMalSDPHcDataGridViewTextBoxColumn"
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.ReadOnly = True
        Me.NakupMalSDPHcDataGridViewTextBoxColumn.Width = 90
        '
        'ProdejMalBezDPHDataGridViewTextBoxColumn
        '
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalBezDPH"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Format = "C2"
        DataGridViewCellStyle34.NullValue = Nothing
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle34
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn.HeaderText = "Prodej  za ks bez DPH"
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn.Name = "ProdejMalBezDPHDataGridViewTextBoxColumn"
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn.Width = 90
        '
        'ProdejMalDPHDataGridViewTextBoxColumn
        '
        Me.ProdejMalDPHDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalDPH"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Format = "C2"
        DataGridViewCellStyle35.NullValue = Nothing
        Me.ProdejMalDPHDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle35
        Me.ProdejMalDPHDataGridViewTextBoxColumn.HeaderText = "Prodej za ks DPH"
        Me.ProdejMalDPHDataGridViewTextBoxColumn.Name = "ProdejMalDPHDataGridViewTextBoxColumn"
        Me.ProdejMalDPHDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdejMalDPHDataGridViewTextBoxColumn.Width = 90
        '
        'ProdejMalSPDHDataGridViewTextBoxColumn
        '
        Me.ProdejMalSPDHDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalSPDH"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle36.Format = "C1"
        DataGridViewCellStyle36.NullValue = Nothing
        Me.ProdejMalSPDHDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle36
        Me.ProdejMalSPDHDataGridViewTextBoxColumn.HeaderText = "Prodej za ks s DPH"
        Me.ProdejMalSPDHDataGridViewTextBoxColumn.Name = "ProdejMalSPDHDataGridViewTextBoxColumn"
        Me.ProdejMalSPDHDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdejMalSPDHDataGridViewTextBoxColumn.Width = 90
        '
        'ProdejMalBezDPHcDataGridViewTextBoxColumn
        '
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalBezDPHc"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Format = "C2"
        DataGridViewCellStyle37.NullValue = Nothing
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle37
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn.HeaderText = "Prodej celkem bez DPH"
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn.Name = "ProdejMalBezDPHcDataGridViewTextBoxColumn"
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn.Width = 90
        '
        'ProdejMalDPHcDataGridViewTextBoxColumn
        '
        Me.ProdejMalDPHcDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalDPHc"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "C2"
        DataGridViewCellStyle38.NullValue = Nothing
        Me.ProdejMalDPHcDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle38
        Me.ProdejMalDPHcDataGridViewTextBoxColumn.HeaderText = "Prodej celkem DPH"
        Me.ProdejMalDPHcDataGridViewTextBoxColumn.Name = "ProdejMalDPHcDataGridViewTextBoxColumn"
        Me.ProdejMalDPHcDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdejMalDPHcDataGridViewTextBoxColumn.Width = 90
        '
        'ProdejMalSDPHcDataGridViewTextBoxColumn
        '
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.DataPropertyName = "ProdejMalSDPHc"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle39.Format = "C1"
        DataGridViewCellStyle39.NullValue = Nothing
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle39
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.HeaderText = "Prodej celkem s DPH"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.Name = "ProdejMalSDPHcDataGridViewTextBoxColumn"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn.Width = 90
        '
        'PoznamkaMalDataGridViewTextBoxColumn
        '
        Me.PoznamkaMalDataGridViewTextBoxColumn.DataPropertyName = "PoznamkaMal"
        Me.PoznamkaMalDataGridViewTextBoxColumn.HeaderText = "Poznámka"
        Me.PoznamkaMalDataGridViewTextBoxColumn.Name = "PoznamkaMalDataGridViewTextBoxColumn"
        Me.PoznamkaMalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Poznamka2MalDataGridViewTextBoxColumn
        '
        Me.Poznamka2MalDataGridViewTextBoxColumn.DataPropertyName = "EanMal"
        Me.Poznamka2MalDataGridViewTextBoxColumn.HeaderText = "EAN"
        Me.Poznamka2MalDataGridViewTextBoxColumn.Name = "Poznamka2MalDataGridViewTextBoxColumn"
        Me.Poznamka2MalDataGridViewTextBoxColumn.ReadOnly = True
        Me.Poznamka2MalDataGridViewTextBoxColumn.Width = 70
        '
        'FaCisloMalDataGridViewTextBoxColumn
        '
        Me.FaCisloMalDataGridViewTextBoxColumn.DataPropertyName = "FaCisloMal"
        Me.FaCisloMalDataGridViewTextBoxColumn.HeaderText = "Faktura"
        Me.FaCisloMalDataGridViewTextBoxColumn.Name = "FaCisloMalDataGridViewTextBoxColumn"
        Me.FaCisloMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.FaCisloMalDataGridViewTextBoxColumn.Width = 70
        '
        'UctovalMalDataGridViewTextBoxColumn
        '
        Me.UctovalMalDataGridViewTextBoxColumn.DataPropertyName = "UctovalMal"
        Me.UctovalMalDataGridViewTextBoxColumn.HeaderText = "Účtoval"
        Me.UctovalMalDataGridViewTextBoxColumn.Name = "UctovalMalDataGridViewTextBoxColumn"
        Me.UctovalMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.UctovalMalDataGridViewTextBoxColumn.Width = 70
        '
        'IDMalDataGridViewTextBoxColumn1
        '
        Me.IDMalDataGridViewTextBoxColumn1.DataPropertyName = "ID-Mal"
        Me.IDMalDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDMalDataGridViewTextBoxColumn1.Name = "IDMalDataGridViewTextBoxColumn1"
        Me.IDMalDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IDMalDataGridViewTextBoxColumn1.Width = 50
        '
        'DatumNakupuMalDataGridViewTextBoxColumn1
        '
        Me.DatumNakupuMalDataGridViewTextBoxColumn1.DataPropertyName = "DatumNakupuMal"
        Me.DatumNakupuMalDataGridViewTextBoxColumn1.HeaderText = "Nákup"
        Me.DatumNakupuMalDataGridViewTextBoxColumn1.Name = "DatumNakupuMalDataGridViewTextBoxColumn1"
        Me.DatumNakupuMalDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DatumNakupuMalDataGridViewTextBoxColumn1.Width = 70
        '
        'DatumProdejeMalDataGridViewTextBoxColumn
        '
        Me.DatumProdejeMalDataGridViewTextBoxColumn.DataPropertyName = "DatumProdejeMal"
        Me.DatumProdejeMalDataGridViewTextBoxColumn.HeaderText = "Prodej"
        Me.DatumProdejeMalDataGridViewTextBoxColumn.Name = "DatumProdejeMalDataGridViewTextBoxColumn"
        Me.DatumProdejeMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumProdejeMalDataGridViewTextBoxColumn.Width = 70
        '
        'PredmetMalDataGridViewTextBoxColumn1
        '
        Me.PredmetMalDataGridViewTextBoxColumn1.DataPropertyName = "PredmetMal"
        Me.PredmetMalDataGridViewTextBoxColumn1.HeaderText = "Zboží"
        Me.PredmetMalDataGridViewTextBoxColumn1.Name = "PredmetMalDataGridViewTextBoxColumn1"
        Me.PredmetMalDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PredmetMalDataGridViewTextBoxColumn1.Width = 70
        '
        'KusuMalDataGridViewTextBoxColumn1
        '
        Me.KusuMalDataGridViewTextBoxColumn1.DataPropertyName = "KusuMal"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.KusuMalDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle40
        Me.KusuMalDataGridViewTextBoxColumn1.HeaderText = "Kusů"
        Me.KusuMalDataGridViewTextBoxColumn1.Name = "KusuMalDataGridViewTextBoxColumn1"
        Me.KusuMalDataGridViewTextBoxColumn1.ReadOnly = True
        Me.KusuMalDataGridViewTextBoxColumn1.Width = 50
        '
        'NakupMalBezDPHDataGridViewTextBoxColumn1
        '
        Me.NakupMalBezDPHDataGridViewTextBoxColumn1.DataPropertyName = "NakupMalBezDPH"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle41.Format = "C2"
        DataGridViewCellStyle41.NullValue = Nothing
        Me.NakupMalBezDPHDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle41
        Me.NakupMalBezDPHDataGridViewTextBoxColumn1.HeaderText = "Nákup za ks bez DPH"
        Me.NakupMalBezDPHDataGridViewTextBoxColumn1.Name = "NakupMalBezDPHDataGridViewTextBoxColumn1"
        Me.NakupMalBezDPHDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NakupMalBezDPHDataGridViewTextBoxColumn1.Width = 90
        '
        'NakupMalDPHDataGridViewTextBoxColumn1
        '
        Me.NakupMalDPHDataGridViewTextBoxColumn1.DataPropertyName = "NakupMalDPH"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Format = "C2"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.NakupMalDPHDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle42
        Me.NakupMalDPHDataGridViewTextBoxColumn1.HeaderText = "Nákup za ks DPH"
        Me.NakupMalDPHDataGridViewTextBoxColumn1.Name = "NakupMalDPHDataGridViewTextBoxColumn1"
        Me.NakupMalDPHDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NakupMalDPHDataGridViewTextBoxColumn1.Width = 90
        '
        'NakupMalSDPHDataGridViewTextBoxColumn1
        '
        Me.NakupMalSDPHDataGridViewTextBoxColumn1.DataPropertyName = "NakupMalSDPH"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle43.Format = "C1"
        DataGridViewCellStyle43.NullValue = Nothing
        Me.NakupMalSDPHDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle43
        Me.NakupMalSDPHDataGridViewTextBoxColumn1.HeaderText = "Nákup za ks s DPH"
        Me.NakupMalSDPHDataGridViewTextBoxColumn1.Name = "NakupMalSDPHDataGridViewTextBoxColumn1"
        Me.NakupMalSDPHDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NakupMalSDPHDataGridViewTextBoxColumn1.Width = 90
        '
        'NakupMalBezDPHcDataGridViewTextBoxColumn1
        '
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn1.DataPropertyName = "NakupMalBezDPHc"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Format = "C2"
        DataGridViewCellStyle44.NullValue = Nothing
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle44
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn1.HeaderText = "Nákup celkem bez DPH"
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn1.Name = "NakupMalBezDPHcDataGridViewTextBoxColumn1"
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NakupMalBezDPHcDataGridViewTextBoxColumn1.Width = 90
        '
        'NakupMalDPHcDataGridViewTextBoxColumn1
        '
        Me.NakupMalDPHcDataGridViewTextBoxColumn1.DataPropertyName = "NakupMalDPHc"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle45.Format = "C2"
        DataGridViewCellStyle45.NullValue = Nothing
        Me.NakupMalDPHcDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle45
        Me.NakupMalDPHcDataGridViewTextBoxColumn1.HeaderText = "Nákup celkem DPH"
        Me.NakupMalDPHcDataGridViewTextBoxColumn1.Name = "NakupMalDPHcDataGridViewTextBoxColumn1"
        Me.NakupMalDPHcDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NakupMalDPHcDataGridViewTextBoxColumn1.Width = 90
        '
        'NakupMalSDPHcDataGridViewTextBoxColumn1
        '
        Me.NakupMalSDPHcDataGridViewTextBoxColumn1.DataPropertyName = "NakupMalSDPHc"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle46.Format = "C1"
        DataGridViewCellStyle46.NullValue = Nothing
        Me.NakupMalSDPHcDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle46
        Me.NakupMalSDPHcDataGridViewTextBoxColumn1.HeaderText = "Nákup celkem s DPH"
        Me.NakupMalSDPHcDataGridViewTextBoxColumn1.Name = "NakupMalSDPHcDataGridViewTextBoxColumn1"
        Me.NakupMalSDPHcDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NakupMalSDPHcDataGridViewTextBoxColumn1.Width = 90
        '
        'ProdejMalBezDPHDataGridViewTextBoxColumn1
        '
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn1.DataPropertyName = "ProdejMalBezDPH"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle47.Format = "C2"
        DataGridViewCellStyle47.NullValue = Nothing
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle47
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn1.HeaderText = "Prodej za ks bez DPH"
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn1.Name = "ProdejMalBezDPHDataGridViewTextBoxColumn1"
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ProdejMalBezDPHDataGridViewTextBoxColumn1.Width = 90
        '
        'ProdejMalDPHDataGridViewTextBoxColumn1
        '
        Me.ProdejMalDPHDataGridViewTextBoxColumn1.DataPropertyName = "ProdejMalDPH"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle48.Format = "C2"
        DataGridViewCellStyle48.NullValue = Nothing
        Me.ProdejMalDPHDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle48
        Me.ProdejMalDPHDataGridViewTextBoxColumn1.HeaderText = "Prodej za ks DPH"
        Me.ProdejMalDPHDataGridViewTextBoxColumn1.Name = "ProdejMalDPHDataGridViewTextBoxColumn1"
        Me.ProdejMalDPHDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ProdejMalDPHDataGridViewTextBoxColumn1.Width = 90
        '
        'ProdejMalSPDHDataGridViewTextBoxColumn1
        '
        Me.ProdejMalSPDHDataGridViewTextBoxColumn1.DataPropertyName = "ProdejMalSPDH"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle49.Format = "C1"
        DataGridViewCellStyle49.NullValue = Nothing
        Me.ProdejMalSPDHDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle49
        Me.ProdejMalSPDHDataGridViewTextBoxColumn1.HeaderText = "Prodej za ks s DPH"
        Me.ProdejMalSPDHDataGridViewTextBoxColumn1.Name = "ProdejMalSPDHDataGridViewTextBoxColumn1"
        Me.ProdejMalSPDHDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ProdejMalSPDHDataGridViewTextBoxColumn1.Width = 90
        '
        'ProdejMalBezDPHcDataGridViewTextBoxColumn1
        '
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn1.DataPropertyName = "ProdejMalBezDPHc"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.Format = "C2"
        DataGridViewCellStyle50.NullValue = Nothing
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle50
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn1.HeaderText = "Prodej celkem bez DPH"
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn1.Name = "ProdejMalBezDPHcDataGridViewTextBoxColumn1"
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ProdejMalBezDPHcDataGridViewTextBoxColumn1.Width = 90
        '
        'ProdejMalDPHcDataGridViewTextBoxColumn1
        '
        Me.ProdejMalDPHcDataGridViewTextBoxColumn1.DataPropertyName = "ProdejMalDPHc"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.Format = "C2"
        DataGridViewCellStyle51.NullValue = Nothing
        Me.ProdejMalDPHcDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle51
        Me.ProdejMalDPHcDataGridViewTextBoxColumn1.HeaderText = "Prodej celkem DPH"
        Me.ProdejMalDPHcDataGridViewTextBoxColumn1.Name = "ProdejMalDPHcDataGridViewTextBoxColumn1"
        Me.ProdejMalDPHcDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ProdejMalDPHcDataGridViewTextBoxColumn1.Width = 90
        '
        'ProdejMalSDPHcDataGridViewTextBoxColumn1
        '
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn1.DataPropertyName = "ProdejMalSDPHc"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle52.Format = "C1"
        DataGridViewCellStyle52.NullValue = Nothing
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle52
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn1.HeaderText = "Prodej celkem s DPH"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn1.Name = "ProdejMalSDPHcDataGridViewTextBoxColumn1"
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ProdejMalSDPHcDataGridViewTextBoxColumn1.Width = 90
        '
        'PoznamkaMalDataGridViewTextBoxColumn1
        '
        Me.PoznamkaMalDataGridViewTextBoxColumn1.DataPropertyName = "PoznamkaMal"
        Me.PoznamkaMalDataGridViewTextBoxColumn1.HeaderText = "Poznámka"
        Me.PoznamkaMalDataGridViewTextBoxColumn1.Name = "PoznamkaMalDataGridViewTextBoxColumn1"
        Me.PoznamkaMalDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DokladMalDataGridViewTextBoxColumn
        '
        Me.DokladMalDataGridViewTextBoxColumn.DataPropertyName = "DokladMal"
        Me.DokladMalDataGridViewTextBoxColumn.HeaderText = "Doklad prodeje"
        Me.DokladMalDataGridViewTextBoxColumn.Name = "DokladMalDataGridViewTextBoxColumn"
        Me.DokladMalDataGridViewTextBoxColumn.ReadOnly = True
        Me.DokladMalDataGridViewTextBoxColumn.Width = 70
        '
        'UctovalMalDataGridViewTextBoxColumn1
        '
        Me.UctovalMalDataGridViewTextBoxColumn1.DataPropertyName = "UctovalMal"
        Me.UctovalMalDataGridViewTextBoxColumn1.HeaderText = "Účtoval"
        Me.UctovalMalDataGridViewTextBoxColumn1.Name = "UctovalMalDataGridViewTextBoxColumn1"
        Me.UctovalMalDataGridViewTextBoxColumn1.ReadOnly = True
        Me.UctovalMalDataGridViewTextBoxColumn1.Width = 70
        '
        'FaCisloMalDataGridViewTextBoxColumn1
        '
        Me.FaCisloMalDataGridViewTextBoxColumn1.DataPropertyName = "FaCisloMal"
        Me.FaCisloMalDataGridViewTextBoxColumn1.HeaderText = "Faktura"
        Me.FaCisloMalDataGridViewTextBoxColumn1.Name = "FaCisloMalDataGridViewTextBoxColumn1"
        Me.FaCisloMalDataGridViewTextBoxColumn1.ReadOnly = True
        Me.FaCisloMalDataGridViewTextBoxColumn1.Width = 70
        '
        'Poznamka2MalDataGridViewTextBoxColumn1
        '
        Me.Poznamka2MalDataGridViewTextBoxColumn1.DataPropertyName = "EanMal"
        Me.Poznamka2MalDataGridViewTextBoxColumn1.HeaderText = "EAN"
        Me.Poznamka2MalDataGridViewTextBoxColumn1.Name = "Poznamka2MalDataGridViewTextBoxColumn1"
        Me.Poznamka2MalDataGridViewTextBoxColumn1.ReadOnly = True
        Me.Poznamka2MalDataGridViewTextBoxColumn1.Width = 70
        '
        'MaloobchodKarta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "MaloobchodKarta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Skladová karta"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodProdej1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodSklademBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodSkladem1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodProdejBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpravneniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tlPrecenit As System.Windows.Forms.Button
    Friend WithEvents _MyDatabase_1DataSet As GardeLor._MyDatabase_1DataSet
    Friend WithEvents MaloobchodSklademBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodSklademTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSklademTableAdapter
    Friend WithEvents TableAdapterManager As GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents MaloobchodSkladem1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodSkladem1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkladem1TableAdapter
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents MaloobchodProdejBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodProdejTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodProdejTableAdapter
    Friend WithEvents MaloobchodProdej1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodProdej1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodProdej1TableAdapter
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KusuMalXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalBezDPHXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalDPHXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalSDPHXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalBezDPHcXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalDPHcXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalSDPHcXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalBezDPHXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalDPHXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalSPDHXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalBezDPHcXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalDPHcXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalSDPHcXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NastaveniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter
    Friend WithEvents NastaveniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KusuMalXDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalBezDPHXDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalDPHXDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalSDPHXDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalBezDPHcXDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalDPHcXDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalSDPHcXDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalBezDPHXDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalDPHXDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalSPDHXDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalBezDPHcXDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalDPHcXDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalSDPHcXDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpravneniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.OpravneniTableAdapter
    Friend WithEvents OpravneniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumNakupuMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PredmetMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KusuMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalBezDPHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalDPHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalSDPHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalBezDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalSDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalBezDPHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalDPHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalSPDHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalBezDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalSDPHcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PoznamkaMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Poznamka2MalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaCisloMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UctovalMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDMalDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumNakupuMalDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumProdejeMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PredmetMalDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KusuMalDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalBezDPHDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalDPHDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalSDPHDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalBezDPHcDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalDPHcDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NakupMalSDPHcDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalBezDPHDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalDPHDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalSPDHDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalBezDPHcDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalDPHcDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdejMalSDPHcDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PoznamkaMalDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DokladMalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UctovalMalDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaCisloMalDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Poznamka2MalDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
