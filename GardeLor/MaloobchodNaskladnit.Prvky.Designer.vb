Partial Class MaloobchodNaskladnit
    Inherits System.Windows.Forms.Form

    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tNakupDatum As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MaloobchodNovyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _MyDatabase_1DataSet As GardeLor._MyDatabase_1DataSet
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents InfoFyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NastaveniTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.NastaveniTableAdapter
    Friend WithEvents NastaveniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodPredmet2TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodPredmet2TableAdapter
    Friend WithEvents InfoFyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.InfoFyTableAdapter
    Friend WithEvents PokladnaTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaTableAdapter
    Friend WithEvents PokladnaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog2 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents IDPokladny1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.IDPokladny1TableAdapter
    Friend WithEvents IDPokladny1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDMal1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.IDMal1TableAdapter
    Friend WithEvents IDMal1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodPredmet2BindingSource As System.Windows.Forms.BindingSource

    Friend WithEvents MaloobchodNovySumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodSkupinyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodDodavateleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaloobchodNovySumTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodNovySumTableAdapter
    Friend WithEvents MaloobchodSkupinyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodSkupinyTableAdapter
    Friend WithEvents MaloobchodDodavateleTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodDodavateleTableAdapter
    Friend WithEvents MaloobchodNovyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.MaloobchodNovyTableAdapter
    Friend WithEvents TableAdapterManager As GardeLor._MyDatabase_1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents PrintPreviewDialog2 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tDodavatel As System.Windows.Forms.TextBox
    Friend WithEvents tFaktura As System.Windows.Forms.TextBox
    Friend WithEvents CDodavatel As System.Windows.Forms.ComboBox
    Friend WithEvents tSkupina As System.Windows.Forms.TextBox
    Friend WithEvents CSkupina As System.Windows.Forms.ComboBox
    Friend WithEvents tPoznamka As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents tPredmet As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CPredmet As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tN1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tKs As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox

End Class
