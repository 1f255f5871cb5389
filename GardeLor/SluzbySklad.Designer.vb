<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SluzbySklad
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
        Me.Zrusit = New System.Windows.Forms.Button()
        Me.AdresarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProduktDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NazevDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CenaZaKsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SluzbySoupis3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.Z3 = New System.Windows.Forms.Button()
        Me.FillToolStrip = New System.Windows.Forms.MenuStrip()
        Me.Novy = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager()
        Me.SluzbySoupis3TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.SluzbySoupis3TableAdapter()
        Me.SluzbySoupisIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SluzbySoupisIDTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.SluzbySoupisIDTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.AdresarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SluzbySoupis3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillToolStrip.SuspendLayout()
        CType(Me.SluzbySoupisIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Zrusit
        '
        Me.Zrusit.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Zrusit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Zrusit.ForeColor = System.Drawing.Color.White
        Me.Zrusit.Location = New System.Drawing.Point(12, 253)
        Me.Zrusit.Name = "Zrusit"
        Me.Zrusit.Size = New System.Drawing.Size(50, 25)
        Me.Zrusit.TabIndex = 1467
        Me.Zrusit.Text = "Zrušit"
        Me.Zrusit.UseVisualStyleBackColor = False
        '
        'AdresarDataGridView
        '
        Me.AdresarDataGridView.AllowUserToAddRows = False
        Me.AdresarDataGridView.AutoGenerateColumns = False
        Me.AdresarDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AdresarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AdresarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.ProduktDataGridViewTextBoxColumn, Me.NazevDataGridViewTextBoxColumn, Me.CenaZaKsDataGridViewTextBoxColumn})
        Me.AdresarDataGridView.DataSource = Me.SluzbySoupis3BindingSource
        Me.AdresarDataGridView.Location = New System.Drawing.Point(12, 34)
        Me.AdresarDataGridView.Name = "AdresarDataGridView"
        Me.AdresarDataGridView.RowHeadersWidth = 20
        Me.AdresarDataGridView.Size = New System.Drawing.Size(420, 214)
        Me.AdresarDataGridView.TabIndex = 1466
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID-SluzbyS"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'ProduktDataGridViewTextBoxColumn
        '
        Me.ProduktDataGridViewTextBoxColumn.DataPropertyName = "Produkt"
        Me.ProduktDataGridViewTextBoxColumn.HeaderText = "Produkt"
        Me.ProduktDataGridViewTextBoxColumn.Name = "ProduktDataGridViewTextBoxColumn"
        Me.ProduktDataGridViewTextBoxColumn.Width = 130
        '
        'NazevDataGridViewTextBoxColumn
        '
        Me.NazevDataGridViewTextBoxColumn.DataPropertyName = "Nazev"
        Me.NazevDataGridViewTextBoxColumn.HeaderText = "Nazev"
        Me.NazevDataGridViewTextBoxColumn.Name = "NazevDataGridViewTextBoxColumn"
        Me.NazevDataGridViewTextBoxColumn.Width = 120
        '
        'CenaZaKsDataGridViewTextBoxColumn
        '
        Me.CenaZaKsDataGridViewTextBoxColumn.DataPropertyName = "Cena za ks"
        Me.CenaZaKsDataGridViewTextBoxColumn.HeaderText = "Kč/ks"
        Me.CenaZaKsDataGridViewTextBoxColumn.Name = "CenaZaKsDataGridViewTextBoxColumn"
        Me.CenaZaKsDataGridViewTextBoxColumn.Width = 80
        '
        'SluzbySoupis3BindingSource
        '
        Me.SluzbySoupis3BindingSource.DataMember = "SluzbySoupis3"
        Me.SluzbySoupis3BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Z3
        '
        Me.Z3.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Z3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Z3.ForeColor = System.Drawing.Color.White
        Me.Z3.Location = New System.Drawing.Point(382, 253)
        Me.Z3.Name = "Z3"
        Me.Z3.Size = New System.Drawing.Size(50, 25)
        Me.Z3.TabIndex = 1465
        Me.Z3.Text = "Uložit"
        Me.Z3.UseVisualStyleBackColor = False
        '
        'FillToolStrip
        '
        Me.FillToolStrip.AutoSize = False
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Novy})
        Me.FillToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.Size = New System.Drawing.Size(452, 31)
        Me.FillToolStrip.TabIndex = 1464
        Me.FillToolStrip.Text = "MenuStrip1"
        '
        'Novy
        '
        Me.Novy.AutoSize = False
        Me.Novy.Name = "Novy"
        Me.Novy.Size = New System.Drawing.Size(94, 30)
        Me.Novy.Text = "Nový záznam"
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
        Me.TableAdapterManager.VaPImportTableAdapter = Nothing
        Me.TableAdapterManager.Zastavarna2TableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaImportTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPrevodVaPTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPropadTableAdapter = Nothing
        '
        'SluzbySoupis3TableAdapter
        '
        Me.SluzbySoupis3TableAdapter.ClearBeforeFill = True
        '
        'SluzbySoupisIDBindingSource
        '
        Me.SluzbySoupisIDBindingSource.DataMember = "SluzbySoupisID"
        Me.SluzbySoupisIDBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'SluzbySoupisIDTableAdapter
        '
        Me.SluzbySoupisIDTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(315, 253)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(61, 25)
        Me.Button1.TabIndex = 1468
        Me.Button1.Text = "Vymazat"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'SluzbySklad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(452, 298)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Zrusit)
        Me.Controls.Add(Me.AdresarDataGridView)
        Me.Controls.Add(Me.Z3)
        Me.Controls.Add(Me.FillToolStrip)
        Me.Name = "SluzbySklad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Služby - přehled"
        CType(Me.AdresarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SluzbySoupis3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        CType(Me.SluzbySoupisIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Zrusit As System.Windows.Forms.Button
    Friend WithEvents AdresarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Z3 As System.Windows.Forms.Button
    Friend WithEvents FillToolStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents Novy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _MyDatabase_1DataSet As GardeLor._MyDatabase_1DataSet
    Friend WithEvents TableAdapterManager As GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents SluzbySoupis3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SluzbySoupis3TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.SluzbySoupis3TableAdapter
    Friend WithEvents IdSluzbySDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProduktDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NazevDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CenaZaKsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SluzbySoupisIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SluzbySoupisIDTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.SluzbySoupisIDTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
