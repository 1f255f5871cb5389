<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TiskZastavniSmlouvy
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
        Me.PrintZastavniSmlouvy = New System.Drawing.Printing.PrintDocument
        Me.PrintDialogZastavniSmlouvy = New System.Windows.Forms.PrintDialog
        Me.PageSetupDialogZastavniSmlouvy = New System.Windows.Forms.PageSetupDialog
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet
        Me.Zastavarna2TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.Zastavarna2TableAdapter
        Me.Zastavarna2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
        Me.InfoFyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter
        Me.InfoFyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NastaveniTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter
        Me.NastaveniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaSoucetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZastavarnaSoucetTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaSoucetTableAdapter
        Me.AdresarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdresarTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.AdresarTableAdapter
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zastavarna2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZastavarnaSoucetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdresarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintDialogZastavniSmlouvy
        '
        Me.PrintDialogZastavniSmlouvy.UseEXDialog = True
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Zastavarna2TableAdapter
        '
        Me.Zastavarna2TableAdapter.ClearBeforeFill = True
        '
        'Zastavarna2BindingSource
        '
        Me.Zastavarna2BindingSource.DataMember = "Zastavarna2"
        Me.Zastavarna2BindingSource.DataSource = Me._MyDatabase_1DataSet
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
        Me.TableAdapterManager.Zastavarna2TableAdapter = Me.Zastavarna2TableAdapter
        Me.TableAdapterManager.ZastavarnaImportTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPrevodVaPTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaPropadTableAdapter = Nothing
        Me.TableAdapterManager.ZastavarnaSmlTypTableAdapter = Nothing
        '
        'InfoFyTableAdapter
        '
        Me.InfoFyTableAdapter.ClearBeforeFill = True
        '
        'InfoFyBindingSource
        '
        Me.InfoFyBindingSource.DataMember = "InfoFy"
        Me.InfoFyBindingSource.DataSource = Me._MyDatabase_1DataSet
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
        'ZastavarnaSoucetBindingSource
        '
        Me.ZastavarnaSoucetBindingSource.DataMember = "ZastavarnaSoucet"
        Me.ZastavarnaSoucetBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavarnaSoucetTableAdapter
        '
        Me.ZastavarnaSoucetTableAdapter.ClearBeforeFill = True
        '
        'AdresarBindingSource
        '
        Me.AdresarBindingSource.DataMember = "Adresar"
        Me.AdresarBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'AdresarTableAdapter
        '
        Me.AdresarTableAdapter.ClearBeforeFill = True
        '
        'TiskZastavniSmlouvy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Name = "TiskZastavniSmlouvy"
        Me.Text = "TiskZastavniSmlouvy"
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zastavarna2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaSoucetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdresarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintZastavniSmlouvy As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialogZastavniSmlouvy As System.Windows.Forms.PrintDialog
    Friend WithEvents PageSetupDialogZastavniSmlouvy As System.Windows.Forms.PageSetupDialog
    Friend WithEvents _MyDatabase_1DataSet As GardeLor._MyDatabase_1DataSet
    Friend WithEvents Zastavarna2TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.Zastavarna2TableAdapter
    Friend WithEvents Zastavarna2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager As GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents InfoFyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter
    Friend WithEvents InfoFyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NastaveniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter
    Friend WithEvents NastaveniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZastavarnaSoucetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZastavarnaSoucetTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.ZastavarnaSoucetTableAdapter
    Friend WithEvents AdresarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AdresarTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.AdresarTableAdapter

End Class
