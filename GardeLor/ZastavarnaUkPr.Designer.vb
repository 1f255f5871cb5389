<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZastavarnaUkPr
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZastavarnaUkPr))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ChOdpustit = New System.Windows.Forms.CheckBox()
        Me.ChVip = New System.Windows.Forms.CheckBox()
        Me.ChPPD = New System.Windows.Forms.CheckBox()
        Me.ChUkonceni = New System.Windows.Forms.CheckBox()
        Me.tlVraceniZastay = New System.Windows.Forms.Button()
        Me.tlZavri = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.tZaplatit = New System.Windows.Forms.TextBox()
        Me.ChProdlouzeni = New System.Windows.Forms.CheckBox()
        Me.boxUkonceni = New System.Windows.Forms.GroupBox()
        Me.chZtrataSmlouvy = New System.Windows.Forms.CheckBox()
        Me.GbProdlouzeni2 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DnuZastavyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cDnyProdlouzeni = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chPoplatekZaplacen = New System.Windows.Forms.CheckBox()
        Me.GbProdlouzeni = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tSmlouvaProdlouzeni = New System.Windows.Forms.TextBox()
        Me.tPocetProdlouzeni = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tDnuProdlouzeni = New System.Windows.Forms.TextBox()
        Me.tSplatnostProdlouzeni = New System.Windows.Forms.TextBox()
        Me.tVystaveniProdlouzeni = New System.Windows.Forms.TextBox()
        Me.tVratiProdl = New System.Windows.Forms.TextBox()
        Me.tPoplatekProdl = New System.Windows.Forms.TextBox()
        Me.tZastavenoProdl = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tCisloSmlouvy = New System.Windows.Forms.TextBox()
        Me.tProdlouzeni = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tRozdilVeDnech = New System.Windows.Forms.TextBox()
        Me.tZaplaceno = New System.Windows.Forms.TextBox()
        Me.tSplatnost = New System.Windows.Forms.TextBox()
        Me.tRozdil = New System.Windows.Forms.TextBox()
        Me.tVystaveni = New System.Windows.Forms.TextBox()
        Me.tCenaCelkem = New System.Windows.Forms.TextBox()
        Me.tCenaPoplatek = New System.Windows.Forms.TextBox()
        Me.tCenaZastavni = New System.Windows.Forms.TextBox()
        Me.DnuZastavyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.DnuZastavyTableAdapter()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.boxUkonceni.SuspendLayout()
        Me.GbProdlouzeni2.SuspendLayout()
        CType(Me.DnuZastavyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GbProdlouzeni.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ChOdpustit)
        Me.Panel1.Controls.Add(Me.ChVip)
        Me.Panel1.Controls.Add(Me.ChPPD)
        Me.Panel1.Controls.Add(Me.ChUkonceni)
        Me.Panel1.Controls.Add(Me.tlVraceniZastay)
        Me.Panel1.Controls.Add(Me.tlZavri)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.ChProdlouzeni)
        Me.Panel1.Controls.Add(Me.boxUkonceni)
        Me.Panel1.Controls.Add(Me.GbProdlouzeni2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(531, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(259, 444)
        Me.Panel1.TabIndex = 1283
        '
        'ChOdpustit
        '
        Me.ChOdpustit.AutoSize = True
        Me.ChOdpustit.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChOdpustit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChOdpustit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ChOdpustit.Location = New System.Drawing.Point(41, 110)
        Me.ChOdpustit.Name = "ChOdpustit"
        Me.ChOdpustit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChOdpustit.Size = New System.Drawing.Size(142, 17)
        Me.ChOdpustit.TabIndex = 20
        Me.ChOdpustit.Text = "Odpustit pozdní příchod"
        Me.ChOdpustit.UseVisualStyleBackColor = False
        '
        'ChVip
        '
        Me.ChVip.AutoSize = True
        Me.ChVip.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChVip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChVip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ChVip.Location = New System.Drawing.Point(41, 135)
        Me.ChVip.Name = "ChVip"
        Me.ChVip.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChVip.Size = New System.Drawing.Size(72, 17)
        Me.ChVip.TabIndex = 46
        Me.ChVip.Text = "VIP Klient"
        Me.ChVip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChVip.UseVisualStyleBackColor = False
        '
        'ChPPD
        '
        Me.ChPPD.AutoSize = True
        Me.ChPPD.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChPPD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChPPD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ChPPD.Location = New System.Drawing.Point(41, 160)
        Me.ChPPD.Name = "ChPPD"
        Me.ChPPD.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChPPD.Size = New System.Drawing.Size(148, 17)
        Me.ChPPD.TabIndex = 19
        Me.ChPPD.Text = "Příjmový pokladní doklad"
        Me.ChPPD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChPPD.UseVisualStyleBackColor = False
        '
        'ChUkonceni
        '
        Me.ChUkonceni.AutoSize = True
        Me.ChUkonceni.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChUkonceni.Checked = True
        Me.ChUkonceni.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChUkonceni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChUkonceni.ForeColor = System.Drawing.Color.Green
        Me.ChUkonceni.Location = New System.Drawing.Point(41, 31)
        Me.ChUkonceni.Name = "ChUkonceni"
        Me.ChUkonceni.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChUkonceni.Size = New System.Drawing.Size(84, 20)
        Me.ChUkonceni.TabIndex = 1280
        Me.ChUkonceni.Text = "Ukončení"
        Me.ChUkonceni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChUkonceni.UseVisualStyleBackColor = False
        '
        'tlVraceniZastay
        '
        Me.tlVraceniZastay.BackColor = System.Drawing.Color.Transparent
        Me.tlVraceniZastay.ForeColor = System.Drawing.Color.Green
        Me.tlVraceniZastay.Location = New System.Drawing.Point(168, 397)
        Me.tlVraceniZastay.Name = "tlVraceniZastay"
        Me.tlVraceniZastay.Size = New System.Drawing.Size(70, 30)
        Me.tlVraceniZastay.TabIndex = 1279
        Me.tlVraceniZastay.Text = "Zaúčtovat"
        Me.tlVraceniZastay.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlVraceniZastay.UseVisualStyleBackColor = False
        '
        'tlZavri
        '
        Me.tlZavri.BackColor = System.Drawing.Color.Transparent
        Me.tlZavri.ForeColor = System.Drawing.Color.Maroon
        Me.tlZavri.Location = New System.Drawing.Point(23, 397)
        Me.tlZavri.Name = "tlZavri"
        Me.tlZavri.Size = New System.Drawing.Size(60, 30)
        Me.tlZavri.TabIndex = 1278
        Me.tlZavri.Text = "Zrušit"
        Me.tlZavri.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tlZavri.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.tZaplatit)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox5.Location = New System.Drawing.Point(23, 326)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(215, 64)
        Me.GroupBox5.TabIndex = 1276
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Zákazník zaplatí"
        '
        'tZaplatit
        '
        Me.tZaplatit.BackColor = System.Drawing.Color.White
        Me.tZaplatit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tZaplatit.ForeColor = System.Drawing.Color.Green
        Me.tZaplatit.Location = New System.Drawing.Point(18, 26)
        Me.tZaplatit.Name = "tZaplatit"
        Me.tZaplatit.ReadOnly = True
        Me.tZaplatit.Size = New System.Drawing.Size(177, 26)
        Me.tZaplatit.TabIndex = 37
        Me.tZaplatit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChProdlouzeni
        '
        Me.ChProdlouzeni.AutoSize = True
        Me.ChProdlouzeni.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChProdlouzeni.ForeColor = System.Drawing.Color.Maroon
        Me.ChProdlouzeni.Location = New System.Drawing.Point(41, 57)
        Me.ChProdlouzeni.Name = "ChProdlouzeni"
        Me.ChProdlouzeni.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChProdlouzeni.Size = New System.Drawing.Size(98, 20)
        Me.ChProdlouzeni.TabIndex = 1277
        Me.ChProdlouzeni.Text = "Prodloužení"
        Me.ChProdlouzeni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChProdlouzeni.UseVisualStyleBackColor = False
        '
        'boxUkonceni
        '
        Me.boxUkonceni.Controls.Add(Me.chZtrataSmlouvy)
        Me.boxUkonceni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.boxUkonceni.ForeColor = System.Drawing.Color.Green
        Me.boxUkonceni.Location = New System.Drawing.Point(23, 255)
        Me.boxUkonceni.Name = "boxUkonceni"
        Me.boxUkonceni.Size = New System.Drawing.Size(215, 58)
        Me.boxUkonceni.TabIndex = 1274
        Me.boxUkonceni.TabStop = False
        Me.boxUkonceni.Text = "Ukončení smlouvy"
        '
        'chZtrataSmlouvy
        '
        Me.chZtrataSmlouvy.AutoSize = True
        Me.chZtrataSmlouvy.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chZtrataSmlouvy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chZtrataSmlouvy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chZtrataSmlouvy.Location = New System.Drawing.Point(18, 27)
        Me.chZtrataSmlouvy.Name = "chZtrataSmlouvy"
        Me.chZtrataSmlouvy.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chZtrataSmlouvy.Size = New System.Drawing.Size(95, 17)
        Me.chZtrataSmlouvy.TabIndex = 18
        Me.chZtrataSmlouvy.Text = "Ztráta smlouvy"
        Me.chZtrataSmlouvy.UseVisualStyleBackColor = False
        '
        'GbProdlouzeni2
        '
        Me.GbProdlouzeni2.Controls.Add(Me.Label22)
        Me.GbProdlouzeni2.Controls.Add(Me.TextBox2)
        Me.GbProdlouzeni2.Controls.Add(Me.Label17)
        Me.GbProdlouzeni2.Controls.Add(Me.TextBox1)
        Me.GbProdlouzeni2.Controls.Add(Me.Label16)
        Me.GbProdlouzeni2.Controls.Add(Me.cDnyProdlouzeni)
        Me.GbProdlouzeni2.Controls.Add(Me.Label21)
        Me.GbProdlouzeni2.Controls.Add(Me.chPoplatekZaplacen)
        Me.GbProdlouzeni2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GbProdlouzeni2.ForeColor = System.Drawing.Color.Maroon
        Me.GbProdlouzeni2.Location = New System.Drawing.Point(23, 207)
        Me.GbProdlouzeni2.Name = "GbProdlouzeni2"
        Me.GbProdlouzeni2.Size = New System.Drawing.Size(215, 106)
        Me.GbProdlouzeni2.TabIndex = 1275
        Me.GbProdlouzeni2.TabStop = False
        Me.GbProdlouzeni2.Text = "Prodloužení smlouvy"
        Me.GbProdlouzeni2.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(161, 21)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 13)
        Me.Label22.TabIndex = 45
        Me.Label22.Text = "VIP"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DnuZastavyBindingSource, "ProcentVIP", True))
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(154, 36)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(37, 20)
        Me.TextBox2.TabIndex = 43
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DnuZastavyBindingSource
        '
        Me.DnuZastavyBindingSource.DataMember = "DnuZastavy"
        Me.DnuZastavyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(195, 39)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 13)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "%"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DnuZastavyBindingSource, "Procent", True))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(95, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(37, 20)
        Me.TextBox1.TabIndex = 34
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(136, 39)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 13)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "%"
        '
        'cDnyProdlouzeni
        '
        Me.cDnyProdlouzeni.DataSource = Me.DnuZastavyBindingSource
        Me.cDnyProdlouzeni.DisplayMember = "Dnu"
        Me.cDnyProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cDnyProdlouzeni.FormattingEnabled = True
        Me.cDnyProdlouzeni.Location = New System.Drawing.Point(18, 36)
        Me.cDnyProdlouzeni.Name = "cDnyProdlouzeni"
        Me.cDnyProdlouzeni.Size = New System.Drawing.Size(50, 21)
        Me.cDnyProdlouzeni.TabIndex = 39
        Me.cDnyProdlouzeni.ValueMember = "Dnu"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(67, 39)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 13)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "Dnů"
        '
        'chPoplatekZaplacen
        '
        Me.chPoplatekZaplacen.AutoSize = True
        Me.chPoplatekZaplacen.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chPoplatekZaplacen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chPoplatekZaplacen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chPoplatekZaplacen.Location = New System.Drawing.Point(18, 77)
        Me.chPoplatekZaplacen.Name = "chPoplatekZaplacen"
        Me.chPoplatekZaplacen.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chPoplatekZaplacen.Size = New System.Drawing.Size(114, 17)
        Me.chPoplatekZaplacen.TabIndex = 40
        Me.chPoplatekZaplacen.Text = "Poplatek zaplacen"
        Me.chPoplatekZaplacen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chPoplatekZaplacen.UseVisualStyleBackColor = False
        '
        'GbProdlouzeni
        '
        Me.GbProdlouzeni.Controls.Add(Me.Label11)
        Me.GbProdlouzeni.Controls.Add(Me.tSmlouvaProdlouzeni)
        Me.GbProdlouzeni.Controls.Add(Me.tPocetProdlouzeni)
        Me.GbProdlouzeni.Controls.Add(Me.Label12)
        Me.GbProdlouzeni.Controls.Add(Me.Label13)
        Me.GbProdlouzeni.Controls.Add(Me.Label14)
        Me.GbProdlouzeni.Controls.Add(Me.Label15)
        Me.GbProdlouzeni.Controls.Add(Me.Label18)
        Me.GbProdlouzeni.Controls.Add(Me.Label19)
        Me.GbProdlouzeni.Controls.Add(Me.Label20)
        Me.GbProdlouzeni.Controls.Add(Me.tDnuProdlouzeni)
        Me.GbProdlouzeni.Controls.Add(Me.tSplatnostProdlouzeni)
        Me.GbProdlouzeni.Controls.Add(Me.tVystaveniProdlouzeni)
        Me.GbProdlouzeni.Controls.Add(Me.tVratiProdl)
        Me.GbProdlouzeni.Controls.Add(Me.tPoplatekProdl)
        Me.GbProdlouzeni.Controls.Add(Me.tZastavenoProdl)
        Me.GbProdlouzeni.Controls.Add(Me.DateTimePicker1)
        Me.GbProdlouzeni.Enabled = False
        Me.GbProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GbProdlouzeni.ForeColor = System.Drawing.Color.Maroon
        Me.GbProdlouzeni.Location = New System.Drawing.Point(17, 224)
        Me.GbProdlouzeni.Name = "GbProdlouzeni"
        Me.GbProdlouzeni.Size = New System.Drawing.Size(496, 204)
        Me.GbProdlouzeni.TabIndex = 1282
        Me.GbProdlouzeni.TabStop = False
        Me.GbProdlouzeni.Text = "Smlouva prodloužená"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(335, 162)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 13)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Vrátit"
        '
        'tSmlouvaProdlouzeni
        '
        Me.tSmlouvaProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tSmlouvaProdlouzeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tSmlouvaProdlouzeni.Location = New System.Drawing.Point(372, 27)
        Me.tSmlouvaProdlouzeni.Name = "tSmlouvaProdlouzeni"
        Me.tSmlouvaProdlouzeni.ReadOnly = True
        Me.tSmlouvaProdlouzeni.Size = New System.Drawing.Size(100, 20)
        Me.tSmlouvaProdlouzeni.TabIndex = 23
        Me.tSmlouvaProdlouzeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tPocetProdlouzeni
        '
        Me.tPocetProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPocetProdlouzeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tPocetProdlouzeni.Location = New System.Drawing.Point(372, 56)
        Me.tPocetProdlouzeni.Name = "tPocetProdlouzeni"
        Me.tPocetProdlouzeni.ReadOnly = True
        Me.tPocetProdlouzeni.Size = New System.Drawing.Size(100, 20)
        Me.tPocetProdlouzeni.TabIndex = 24
        Me.tPocetProdlouzeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(317, 135)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "Poplatek"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(294, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Číslo smlouvy"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(66, 61)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(75, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "Účtováno dnů"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(272, 61)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(94, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Počet prodloužení"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(294, 106)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 13)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "Zastaveno za"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(90, 135)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(51, 13)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "Splatnost"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(86, 106)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 13)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "Vystavení"
        '
        'tDnuProdlouzeni
        '
        Me.tDnuProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tDnuProdlouzeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tDnuProdlouzeni.Location = New System.Drawing.Point(147, 56)
        Me.tDnuProdlouzeni.Name = "tDnuProdlouzeni"
        Me.tDnuProdlouzeni.ReadOnly = True
        Me.tDnuProdlouzeni.Size = New System.Drawing.Size(100, 20)
        Me.tDnuProdlouzeni.TabIndex = 20
        Me.tDnuProdlouzeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tSplatnostProdlouzeni
        '
        Me.tSplatnostProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tSplatnostProdlouzeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tSplatnostProdlouzeni.Location = New System.Drawing.Point(147, 130)
        Me.tSplatnostProdlouzeni.Name = "tSplatnostProdlouzeni"
        Me.tSplatnostProdlouzeni.ReadOnly = True
        Me.tSplatnostProdlouzeni.Size = New System.Drawing.Size(100, 20)
        Me.tSplatnostProdlouzeni.TabIndex = 19
        Me.tSplatnostProdlouzeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tVystaveniProdlouzeni
        '
        Me.tVystaveniProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tVystaveniProdlouzeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tVystaveniProdlouzeni.Location = New System.Drawing.Point(147, 101)
        Me.tVystaveniProdlouzeni.Name = "tVystaveniProdlouzeni"
        Me.tVystaveniProdlouzeni.ReadOnly = True
        Me.tVystaveniProdlouzeni.Size = New System.Drawing.Size(100, 20)
        Me.tVystaveniProdlouzeni.TabIndex = 15
        Me.tVystaveniProdlouzeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tVratiProdl
        '
        Me.tVratiProdl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tVratiProdl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tVratiProdl.Location = New System.Drawing.Point(372, 159)
        Me.tVratiProdl.Name = "tVratiProdl"
        Me.tVratiProdl.ReadOnly = True
        Me.tVratiProdl.Size = New System.Drawing.Size(100, 20)
        Me.tVratiProdl.TabIndex = 21
        Me.tVratiProdl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tPoplatekProdl
        '
        Me.tPoplatekProdl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tPoplatekProdl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tPoplatekProdl.Location = New System.Drawing.Point(372, 130)
        Me.tPoplatekProdl.Name = "tPoplatekProdl"
        Me.tPoplatekProdl.ReadOnly = True
        Me.tPoplatekProdl.Size = New System.Drawing.Size(100, 20)
        Me.tPoplatekProdl.TabIndex = 18
        Me.tPoplatekProdl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tZastavenoProdl
        '
        Me.tZastavenoProdl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tZastavenoProdl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tZastavenoProdl.Location = New System.Drawing.Point(372, 101)
        Me.tZastavenoProdl.Name = "tZastavenoProdl"
        Me.tZastavenoProdl.ReadOnly = True
        Me.tZastavenoProdl.Size = New System.Drawing.Size(100, 20)
        Me.tZastavenoProdl.TabIndex = 17
        Me.tZastavenoProdl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(147, 101)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(118, 20)
        Me.DateTimePicker1.TabIndex = 34
        Me.DateTimePicker1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.tCisloSmlouvy)
        Me.GroupBox1.Controls.Add(Me.tProdlouzeni)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.tRozdilVeDnech)
        Me.GroupBox1.Controls.Add(Me.tZaplaceno)
        Me.GroupBox1.Controls.Add(Me.tSplatnost)
        Me.GroupBox1.Controls.Add(Me.tRozdil)
        Me.GroupBox1.Controls.Add(Me.tVystaveni)
        Me.GroupBox1.Controls.Add(Me.tCenaCelkem)
        Me.GroupBox1.Controls.Add(Me.tCenaPoplatek)
        Me.GroupBox1.Controls.Add(Me.tCenaZastavni)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Green
        Me.GroupBox1.Location = New System.Drawing.Point(17, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(496, 204)
        Me.GroupBox1.TabIndex = 1281
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Smlouva k ukončení"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(66, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Účtováno dnů"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Green
        Me.Label10.Location = New System.Drawing.Point(335, 162)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Vrátit"
        '
        'tCisloSmlouvy
        '
        Me.tCisloSmlouvy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCisloSmlouvy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tCisloSmlouvy.Location = New System.Drawing.Point(372, 27)
        Me.tCisloSmlouvy.Name = "tCisloSmlouvy"
        Me.tCisloSmlouvy.ReadOnly = True
        Me.tCisloSmlouvy.Size = New System.Drawing.Size(100, 20)
        Me.tCisloSmlouvy.TabIndex = 23
        Me.tCisloSmlouvy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tProdlouzeni
        '
        Me.tProdlouzeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tProdlouzeni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tProdlouzeni.Location = New System.Drawing.Point(372, 56)
        Me.tProdlouzeni.Name = "tProdlouzeni"
        Me.tProdlouzeni.ReadOnly = True
        Me.tProdlouzeni.Size = New System.Drawing.Size(100, 20)
        Me.tProdlouzeni.TabIndex = 24
        Me.tProdlouzeni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(317, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Poplatek"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(294, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Číslo smlouvy"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(55, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 13)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Rozdíl ve dnech"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(272, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Počet prodloužení"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(85, 164)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Zaplacení"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(294, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Zastaveno za"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(90, 135)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Splatnost"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(86, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Vystavení"
        '
        'tRozdilVeDnech
        '
        Me.tRozdilVeDnech.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tRozdilVeDnech.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tRozdilVeDnech.Location = New System.Drawing.Point(147, 56)
        Me.tRozdilVeDnech.Name = "tRozdilVeDnech"
        Me.tRozdilVeDnech.ReadOnly = True
        Me.tRozdilVeDnech.Size = New System.Drawing.Size(100, 20)
        Me.tRozdilVeDnech.TabIndex = 20
        Me.tRozdilVeDnech.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tZaplaceno
        '
        Me.tZaplaceno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tZaplaceno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tZaplaceno.Location = New System.Drawing.Point(147, 159)
        Me.tZaplaceno.Name = "tZaplaceno"
        Me.tZaplaceno.ReadOnly = True
        Me.tZaplaceno.Size = New System.Drawing.Size(100, 20)
        Me.tZaplaceno.TabIndex = 22
        Me.tZaplaceno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tSplatnost
        '
        Me.tSplatnost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tSplatnost.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tSplatnost.Location = New System.Drawing.Point(147, 130)
        Me.tSplatnost.Name = "tSplatnost"
        Me.tSplatnost.ReadOnly = True
        Me.tSplatnost.Size = New System.Drawing.Size(100, 20)
        Me.tSplatnost.TabIndex = 19
        Me.tSplatnost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tRozdil
        '
        Me.tRozdil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tRozdil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tRozdil.Location = New System.Drawing.Point(147, 27)
        Me.tRozdil.Name = "tRozdil"
        Me.tRozdil.ReadOnly = True
        Me.tRozdil.Size = New System.Drawing.Size(100, 20)
        Me.tRozdil.TabIndex = 16
        Me.tRozdil.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tVystaveni
        '
        Me.tVystaveni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tVystaveni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tVystaveni.Location = New System.Drawing.Point(147, 101)
        Me.tVystaveni.Name = "tVystaveni"
        Me.tVystaveni.ReadOnly = True
        Me.tVystaveni.Size = New System.Drawing.Size(100, 20)
        Me.tVystaveni.TabIndex = 15
        Me.tVystaveni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tCenaCelkem
        '
        Me.tCenaCelkem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCenaCelkem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tCenaCelkem.Location = New System.Drawing.Point(372, 159)
        Me.tCenaCelkem.Name = "tCenaCelkem"
        Me.tCenaCelkem.ReadOnly = True
        Me.tCenaCelkem.Size = New System.Drawing.Size(100, 20)
        Me.tCenaCelkem.TabIndex = 21
        Me.tCenaCelkem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tCenaPoplatek
        '
        Me.tCenaPoplatek.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCenaPoplatek.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tCenaPoplatek.Location = New System.Drawing.Point(372, 130)
        Me.tCenaPoplatek.Name = "tCenaPoplatek"
        Me.tCenaPoplatek.ReadOnly = True
        Me.tCenaPoplatek.Size = New System.Drawing.Size(100, 20)
        Me.tCenaPoplatek.TabIndex = 18
        Me.tCenaPoplatek.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tCenaZastavni
        '
        Me.tCenaZastavni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tCenaZastavni.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tCenaZastavni.Location = New System.Drawing.Point(372, 101)
        Me.tCenaZastavni.Name = "tCenaZastavni"
        Me.tCenaZastavni.ReadOnly = True
        Me.tCenaZastavni.Size = New System.Drawing.Size(100, 20)
        Me.tCenaZastavni.TabIndex = 17
        Me.tCenaZastavni.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DnuZastavyTableAdapter
        '
        Me.DnuZastavyTableAdapter.ClearBeforeFill = True
        '
        'ZastavarnaUkPr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 444)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GbProdlouzeni)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ZastavarnaUkPr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ukončení nebo prodloužení zástavní smlouvy"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.boxUkonceni.ResumeLayout(False)
        Me.boxUkonceni.PerformLayout()
        Me.GbProdlouzeni2.ResumeLayout(False)
        Me.GbProdlouzeni2.PerformLayout()
        CType(Me.DnuZastavyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GbProdlouzeni.ResumeLayout(False)
        Me.GbProdlouzeni.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GbProdlouzeni2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cDnyProdlouzeni As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents chPoplatekZaplacen As System.Windows.Forms.CheckBox
    Friend WithEvents ChUkonceni As System.Windows.Forms.CheckBox
    Friend WithEvents ChPPD As System.Windows.Forms.CheckBox
    Friend WithEvents chZtrataSmlouvy As System.Windows.Forms.CheckBox
    Friend WithEvents tlVraceniZastay As System.Windows.Forms.Button
    Friend WithEvents tlZavri As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents tZaplatit As System.Windows.Forms.TextBox
    Friend WithEvents ChProdlouzeni As System.Windows.Forms.CheckBox
    Friend WithEvents GbProdlouzeni As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tSmlouvaProdlouzeni As System.Windows.Forms.TextBox
    Friend WithEvents tPocetProdlouzeni As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents tDnuProdlouzeni As System.Windows.Forms.TextBox
    Friend WithEvents tSplatnostProdlouzeni As System.Windows.Forms.TextBox
    Friend WithEvents tVystaveniProdlouzeni As System.Windows.Forms.TextBox
    Friend WithEvents tVratiProdl As System.Windows.Forms.TextBox
    Friend WithEvents tPoplatekProdl As System.Windows.Forms.TextBox
    Friend WithEvents tZastavenoProdl As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tCisloSmlouvy As System.Windows.Forms.TextBox
    Friend WithEvents tProdlouzeni As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tRozdilVeDnech As System.Windows.Forms.TextBox
    Friend WithEvents tZaplaceno As System.Windows.Forms.TextBox
    Friend WithEvents tSplatnost As System.Windows.Forms.TextBox
    Friend WithEvents tRozdil As System.Windows.Forms.TextBox
    Friend WithEvents tVystaveni As System.Windows.Forms.TextBox
    Friend WithEvents tCenaCelkem As System.Windows.Forms.TextBox
    Friend WithEvents tCenaPoplatek As System.Windows.Forms.TextBox
    Friend WithEvents tCenaZastavni As System.Windows.Forms.TextBox
    Friend WithEvents _MyDatabase_1DataSet As GardeLor._MyDatabase_1DataSet
    Friend WithEvents DnuZastavyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DnuZastavyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.DnuZastavyTableAdapter
    Friend WithEvents ChOdpustit As System.Windows.Forms.CheckBox
    Friend WithEvents ChVip As System.Windows.Forms.CheckBox
    Friend WithEvents boxUkonceni As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
