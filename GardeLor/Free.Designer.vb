<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Free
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
        Me.Button3 = New System.Windows.Forms.Button()
        Me.FillToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Param1ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Param1ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Param2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Param2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Param3ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Param3ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Param4ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Param4ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Param5ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Param5ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Param6ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Param6ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Param7ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Param7ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PokladnaSumDataGridView = New System.Windows.Forms.DataGridView()
        Me.FillToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.Param1ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Param1ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.Param2ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Param2ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.VysledkyPokladnaUrokyDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VysledkyPokladnaUrokyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PokladnaSumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastvarnaVysledky11BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastvarnaVysledky11TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastvarnaVysledky11TableAdapter()
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager()
        Me.ZastvarnaVysledkyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastvarnaVysledkyTableAdapter()
        Me.ZastvarnaVysledkyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaVysledkyPrevedenoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaVysledkyPrevedenoTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaVysledkyPrevedenoTableAdapter()
        Me.MaloobchodVysledky11BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaloobchodVysledky11TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodVysledky11TableAdapter()
        Me.PokladnasumTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PokladnasumTableAdapter()
        Me.VysledkyPokladnaUrokyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.VysledkyPokladnaUrokyTableAdapter()
        Me.DatetOd = New System.Windows.Forms.DateTimePicker()
        Me.DatetDo = New System.Windows.Forms.DateTimePicker()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.FillToolStrip.SuspendLayout()
        CType(Me.PokladnaSumDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillToolStrip1.SuspendLayout()
        CType(Me.VysledkyPokladnaUrokyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VysledkyPokladnaUrokyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PokladnaSumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastvarnaVysledky11BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastvarnaVysledkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaVysledkyPrevedenoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaloobchodVysledky11BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(41, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(109, 33)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'FillToolStrip
        '
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Param1ToolStripLabel, Me.Param1ToolStripTextBox, Me.Param2ToolStripLabel, Me.Param2ToolStripTextBox, Me.Param3ToolStripLabel, Me.Param3ToolStripTextBox, Me.Param4ToolStripLabel, Me.Param4ToolStripTextBox, Me.Param5ToolStripLabel, Me.Param5ToolStripTextBox, Me.Param6ToolStripLabel, Me.Param6ToolStripTextBox, Me.Param7ToolStripLabel, Me.Param7ToolStripTextBox, Me.FillToolStripButton})
        Me.FillToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.Size = New System.Drawing.Size(886, 25)
        Me.FillToolStrip.TabIndex = 6
        Me.FillToolStrip.Text = "FillToolStrip"
        '
        'Param1ToolStripLabel
        '
        Me.Param1ToolStripLabel.Name = "Param1ToolStripLabel"
        Me.Param1ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.Param1ToolStripLabel.Text = "Param1:"
        '
        'Param1ToolStripTextBox
        '
        Me.Param1ToolStripTextBox.Name = "Param1ToolStripTextBox"
        Me.Param1ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'Param2ToolStripLabel
        '
        Me.Param2ToolStripLabel.Name = "Param2ToolStripLabel"
        Me.Param2ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.Param2ToolStripLabel.Text = "Param2:"
        '
        'Param2ToolStripTextBox
        '
        Me.Param2ToolStripTextBox.Name = "Param2ToolStripTextBox"
        Me.Param2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'Param3ToolStripLabel
        '
        Me.Param3ToolStripLabel.Name = "Param3ToolStripLabel"
        Me.Param3ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.Param3ToolStripLabel.Text = "Param3:"
        '
        'Param3ToolStripTextBox
        '
        Me.Param3ToolStripTextBox.Name = "Param3ToolStripTextBox"
        Me.Param3ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'Param4ToolStripLabel
        '
        Me.Param4ToolStripLabel.Name = "Param4ToolStripLabel"
        Me.Param4ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.Param4ToolStripLabel.Text = "Param4:"
        '
        'Param4ToolStripTextBox
        '
        Me.Param4ToolStripTextBox.Name = "Param4ToolStripTextBox"
        Me.Param4ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'Param5ToolStripLabel
        '
        Me.Param5ToolStripLabel.Name = "Param5ToolStripLabel"
        Me.Param5ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.Param5ToolStripLabel.Text = "Param5:"
        '
        'Param5ToolStripTextBox
        '
        Me.Param5ToolStripTextBox.Name = "Param5ToolStripTextBox"
        Me.Param5ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'Param6ToolStripLabel
        '
        Me.Param6ToolStripLabel.Name = "Param6ToolStripLabel"
        Me.Param6ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.Param6ToolStripLabel.Text = "Param6:"
        '
        'Param6ToolStripTextBox
        '
        Me.Param6ToolStripTextBox.Name = "Param6ToolStripTextBox"
        Me.Param6ToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        'Param7ToolStripLabel
        '
        Me.Param7ToolStripLabel.Name = "Param7ToolStripLabel"
        Me.Param7ToolStripLabel.Size = New System.Drawing.Size(50, 15)
        Me.Param7ToolStripLabel.Text = "Param7:"
        '
        'Param7ToolStripTextBox
        '
        Me.Param7ToolStripTextBox.Name = "Param7ToolStripTextBox"
        Me.Param7ToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        'FillToolStripButton
        '
        Me.FillToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Size = New System.Drawing.Size(26, 19)
        Me.FillToolStripButton.Text = "Fill"
        '
        'PokladnaSumDataGridView
        '
        Me.PokladnaSumDataGridView.AutoGenerateColumns = False
        Me.PokladnaSumDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PokladnaSumDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.PokladnaSumDataGridView.DataSource = Me.PokladnaSumBindingSource
        Me.PokladnaSumDataGridView.Location = New System.Drawing.Point(370, 481)
        Me.PokladnaSumDataGridView.Name = "PokladnaSumDataGridView"
        Me.PokladnaSumDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.PokladnaSumDataGridView.TabIndex = 6
        '
        'FillToolStrip1
        '
        Me.FillToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Param1ToolStripLabel1, Me.Param1ToolStripTextBox1, Me.Param2ToolStripLabel1, Me.Param2ToolStripTextBox1, Me.FillToolStripButton1})
        Me.FillToolStrip1.Location = New System.Drawing.Point(0, 25)
        Me.FillToolStrip1.Name = "FillToolStrip1"
        Me.FillToolStrip1.Size = New System.Drawing.Size(886, 25)
        Me.FillToolStrip1.TabIndex = 7
        Me.FillToolStrip1.Text = "FillToolStrip1"
        '
        'Param1ToolStripLabel1
        '
        Me.Param1ToolStripLabel1.Name = "Param1ToolStripLabel1"
        Me.Param1ToolStripLabel1.Size = New System.Drawing.Size(50, 22)
        Me.Param1ToolStripLabel1.Text = "Param1:"
        '
        'Param1ToolStripTextBox1
        '
        Me.Param1ToolStripTextBox1.Name = "Param1ToolStripTextBox1"
        Me.Param1ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'Param2ToolStripLabel1
        '
        Me.Param2ToolStripLabel1.Name = "Param2ToolStripLabel1"
        Me.Param2ToolStripLabel1.Size = New System.Drawing.Size(50, 22)
        Me.Param2ToolStripLabel1.Text = "Param2:"
        '
        'Param2ToolStripTextBox1
        '
        Me.Param2ToolStripTextBox1.Name = "Param2ToolStripTextBox1"
        Me.Param2ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillToolStripButton1
        '
        Me.FillToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillToolStripButton1.Name = "FillToolStripButton1"
        Me.FillToolStripButton1.Size = New System.Drawing.Size(26, 22)
        Me.FillToolStripButton1.Text = "Fill"
        '
        'VysledkyPokladnaUrokyDataGridView
        '
        Me.VysledkyPokladnaUrokyDataGridView.AutoGenerateColumns = False
        Me.VysledkyPokladnaUrokyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VysledkyPokladnaUrokyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.VysledkyPokladnaUrokyDataGridView.DataSource = Me.VysledkyPokladnaUrokyBindingSource
        Me.VysledkyPokladnaUrokyDataGridView.Location = New System.Drawing.Point(357, 193)
        Me.VysledkyPokladnaUrokyDataGridView.Name = "VysledkyPokladnaUrokyDataGridView"
        Me.VysledkyPokladnaUrokyDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.VysledkyPokladnaUrokyDataGridView.TabIndex = 7
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CastkaP"
        Me.DataGridViewTextBoxColumn2.HeaderText = "CastkaP"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'VysledkyPokladnaUrokyBindingSource
        '
        Me.VysledkyPokladnaUrokyBindingSource.DataMember = "VysledkyPokladnaUroky"
        Me.VysledkyPokladnaUrokyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Sum"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Sum"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PokladnaSumBindingSource
        '
        Me.PokladnaSumBindingSource.DataMember = "PokladnaSum"
        Me.PokladnaSumBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastvarnaVysledky11BindingSource
        '
        Me.ZastvarnaVysledky11BindingSource.DataMember = "ZastvarnaVysledky11"
        Me.ZastvarnaVysledky11BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastvarnaVysledky11TableAdapter
        '
        Me.ZastvarnaVysledky11TableAdapter.ClearBeforeFill = True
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
        'ZastvarnaVysledkyTableAdapter
        '
        Me.ZastvarnaVysledkyTableAdapter.ClearBeforeFill = True
        '
        'ZastvarnaVysledkyBindingSource
        '
        Me.ZastvarnaVysledkyBindingSource.DataMember = "ZastvarnaVysledky"
        Me.ZastvarnaVysledkyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavarnaVysledkyPrevedenoBindingSource
        '
        Me.ZastavarnaVysledkyPrevedenoBindingSource.DataMember = "ZastavarnaVysledkyPrevedeno"
        Me.ZastavarnaVysledkyPrevedenoBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavarnaVysledkyPrevedenoTableAdapter
        '
        Me.ZastavarnaVysledkyPrevedenoTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodVysledky11BindingSource
        '
        Me.MaloobchodVysledky11BindingSource.DataMember = "MaloobchodVysledky11"
        Me.MaloobchodVysledky11BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodVysledky11TableAdapter
        '
        Me.MaloobchodVysledky11TableAdapter.ClearBeforeFill = True
        '
        'PokladnasumTableAdapter
        '
        Me.PokladnasumTableAdapter.ClearBeforeFill = True
        '
        'VysledkyPokladnaUrokyTableAdapter
        '
        Me.VysledkyPokladnaUrokyTableAdapter.ClearBeforeFill = True
        '
        'DatetOd
        '
        Me.DatetOd.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatetOd.CalendarForeColor = System.Drawing.Color.White
        Me.DatetOd.CalendarMonthBackground = System.Drawing.Color.Black
        Me.DatetOd.CalendarTitleBackColor = System.Drawing.Color.Maroon
        Me.DatetOd.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.DatetOd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatetOd.Location = New System.Drawing.Point(93, 315)
        Me.DatetOd.Name = "DatetOd"
        Me.DatetOd.Size = New System.Drawing.Size(152, 20)
        Me.DatetOd.TabIndex = 1412
        '
        'DatetDo
        '
        Me.DatetDo.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatetDo.CalendarForeColor = System.Drawing.Color.White
        Me.DatetDo.CalendarMonthBackground = System.Drawing.Color.Black
        Me.DatetDo.CalendarTitleBackColor = System.Drawing.Color.Maroon
        Me.DatetDo.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.DatetDo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatetDo.Location = New System.Drawing.Point(93, 342)
        Me.DatetDo.Name = "DatetDo"
        Me.DatetDo.Size = New System.Drawing.Size(153, 20)
        Me.DatetDo.TabIndex = 1411
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label104.Location = New System.Drawing.Point(66, 318)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(21, 13)
        Me.Label104.TabIndex = 1413
        Me.Label104.Text = "Od"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label105.Location = New System.Drawing.Point(66, 345)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(21, 13)
        Me.Label105.TabIndex = 1414
        Me.Label105.Text = "Do"
        '
        'Free
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(886, 774)
        Me.Controls.Add(Me.DatetOd)
        Me.Controls.Add(Me.DatetDo)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.VysledkyPokladnaUrokyDataGridView)
        Me.Controls.Add(Me.FillToolStrip1)
        Me.Controls.Add(Me.PokladnaSumDataGridView)
        Me.Controls.Add(Me.FillToolStrip)
        Me.Controls.Add(Me.Button3)
        Me.Name = "Free"
        Me.Text = "Free"
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        CType(Me.PokladnaSumDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillToolStrip1.ResumeLayout(False)
        Me.FillToolStrip1.PerformLayout()
        CType(Me.VysledkyPokladnaUrokyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VysledkyPokladnaUrokyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PokladnaSumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastvarnaVysledky11BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastvarnaVysledkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaVysledkyPrevedenoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodVysledky11BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_1DataSet As GardeLor._MyDatabase_1DataSet
    Friend WithEvents ZastvarnaVysledky11BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZastvarnaVysledky11TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.ZastvarnaVysledky11TableAdapter
    Friend WithEvents TableAdapterManager As GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ZastvarnaVysledkyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.ZastvarnaVysledkyTableAdapter
    Friend WithEvents ZastvarnaVysledkyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZastavarnaVysledkyPrevedenoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZastavarnaVysledkyPrevedenoTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaVysledkyPrevedenoTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents MaloobchodVysledky11BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodVysledky11TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodVysledky11TableAdapter
    Friend WithEvents PokladnaSumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PokladnasumTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.PokladnasumTableAdapter
    Friend WithEvents FillToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents Param1ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Param1ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Param2ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Param2ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Param3ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Param3ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Param4ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Param4ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Param5ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Param5ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Param6ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Param6ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Param7ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Param7ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PokladnaSumDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VysledkyPokladnaUrokyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VysledkyPokladnaUrokyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.VysledkyPokladnaUrokyTableAdapter
    Friend WithEvents FillToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Param1ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Param1ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Param2ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Param2ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents VysledkyPokladnaUrokyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatetOd As System.Windows.Forms.DateTimePicker
    Friend WithEvents DatetDo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
End Class
