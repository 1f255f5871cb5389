Partial Class Nastaveni
    Inherits System.Windows.Forms.Form

    'POZOR: následující procedura je vyžadována Návrhářem formulářů systému Windows
    'Může být upravována v Návrháři formulářů systému Windows.  
    'Neupravovat v editoru zdrojového kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Nastaveni))
        Me.lblICO.Size = New System.Drawing.Size(80, 23)
        Me.lblICO.TabIndex = 1082
        Me.lblICO.Text = "IČO"
        Me.lblICO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblKodBanky.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKodBanky.Location = New System.Drawing.Point(27, 255)
        Me.lblKodBanky.Name = "lblKodBanky"
        Me.lblKodBanky.Size = New System.Drawing.Size(80, 23)
        Me.lblKodBanky.TabIndex = 1084
        Me.lblKodBanky.Text = "Kod banky"
        Me.lblKodBanky.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMesto.Location = New System.Drawing.Point(27, 87)
        Me.lblMesto.Name = "lblMesto"
        Me.lblMesto.Size = New System.Drawing.Size(80, 23)
        Me.lblMesto.TabIndex = 1085
        Me.lblMesto.Text = "Město"
        Me.lblMesto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNazevFirmy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNazevFirmy.Location = New System.Drawing.Point(27, 39)
        Me.lblNazevFirmy.Name = "lblNazevFirmy"
        Me.lblNazevFirmy.Size = New System.Drawing.Size(80, 23)
        Me.lblNazevFirmy.TabIndex = 1093
        Me.lblNazevFirmy.Text = "Název "
        Me.lblNazevFirmy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPSČ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPSČ.Location = New System.Drawing.Point(27, 111)
        Me.lblPSČ.Name = "lblPSČ"
        Me.lblPSČ.Size = New System.Drawing.Size(80, 23)
        Me.lblPSČ.TabIndex = 1088
        Me.lblPSČ.Text = "PSČ"
        Me.lblPSČ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTelefonDomu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTelefonDomu.Location = New System.Drawing.Point(27, 329)
        Me.lblTelefonDomu.Name = "lblTelefonDomu"
        Me.lblTelefonDomu.Size = New System.Drawing.Size(80, 23)
        Me.lblTelefonDomu.TabIndex = 1090
        Me.lblTelefonDomu.Text = "Web"
        Me.lblTelefonDomu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.editEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "Email", True))
        Me.editEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editEmail.Location = New System.Drawing.Point(113, 353)
        Me.editEmail.Name = "editEmail"
        Me.editEmail.Size = New System.Drawing.Size(100, 22)
        Me.editEmail.TabIndex = 16
        Me.editNazev.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoFyBindingSource, "Nazev", True))
        Me.editNazev.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.editNazev.Location = New System.Drawing.Point(113, 39)
        Me.editNazev.Name = "editNazev"
        Me.editNazev.Size = New System.Drawing.Size(188, 22)
        Me.editNazev.TabIndex = 0
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.tLic)
        Me.TabPage3.Controls.Add(Me.tCisloPokl)
        Me.TabPage3.Controls.Add(Me.GroupBox25)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(784, 537)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = " LICENCE"
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(128, 463)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(88, 16)
        Me.Label39.TabIndex = 1383
        Me.Label39.Text = "Licenční číslo"
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(119, 435)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(97, 16)
        Me.Label66.TabIndex = 1381
        Me.Label66.Text = "Číslo pokladny"
        Me.tLic.AcceptsTab = True
        Me.tLic.Location = New System.Drawing.Point(222, 460)
        Me.tLic.Name = "tLic"
        Me.tLic.Size = New System.Drawing.Size(442, 22)
        Me.tLic.TabIndex = 0
        Me.tCisloPokl.AcceptsTab = True
        Me.tCisloPokl.Location = New System.Drawing.Point(222, 432)
        Me.tCisloPokl.Name = "tCisloPokl"
        Me.tCisloPokl.ReadOnly = True
        Me.tCisloPokl.Size = New System.Drawing.Size(143, 22)
        Me.tCisloPokl.TabIndex = 1282
        Me.GroupBox25.Controls.Add(Me.tLicP)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox25.Location = New System.Drawing.Point(99, 55)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(565, 371)
        Me.GroupBox25.TabIndex = 1380
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Licenční ujednání"
        Me.tLicP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tLicP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tLicP.Location = New System.Drawing.Point(26, 30)
        Me.tLicP.Multiline = True
        Me.tLicP.Name = "tLicP"
        Me.tLicP.ReadOnly = True
        Me.tLicP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tLicP.Size = New System.Drawing.Size(513, 320)
        Me.tLicP.TabIndex = 1281
        Me.tLicP.TabStop = False
        'OpravneniTableAdapter
        '
        Me.OpravneniTableAdapter.ClearBeforeFill = True
        '
        'InfoFyTableAdapter
        '
        Me.InfoFyTableAdapter.ClearBeforeFill = True
        '
        'NastaveniTableAdapter
        '
        Me.NastaveniTableAdapter.ClearBeforeFill = True
        '
        'SkupinyTableAdapter
        '
        Me.SkupinyTableAdapter.ClearBeforeFill = True
        '
        'DochazkaTableAdapter
        '
        Me.DochazkaTableAdapter.ClearBeforeFill = True
        '
        'Dochazka2TableAdapter
        '
        Me.Dochazka2TableAdapter.ClearBeforeFill = True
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
        'Dochazka1BindingSource
        '
        Me.Dochazka1BindingSource.DataMember = "Dochazka1"
        Me.Dochazka1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Dochazka1TableAdapter
        '
        Me.Dochazka1TableAdapter.ClearBeforeFill = True
        '
        'ZastavarnaKovyTableAdapter
        '
        Me.ZastavarnaKovyTableAdapter.ClearBeforeFill = True
        '
        'VaPKovyTableAdapter
        '
        Me.VaPKovyTableAdapter.ClearBeforeFill = True
        '
        'KomiseKovyTableAdapter
        '
        Me.KomiseKovyTableAdapter.ClearBeforeFill = True
        '
        'KomiseKovy2TableAdapter
        '
        Me.KomiseKovy2TableAdapter.ClearBeforeFill = True
        '
        'KomiseKovy1TableAdapter
        '
        Me.KomiseKovy1TableAdapter.ClearBeforeFill = True
        '
        'VaPKovy2TableAdapter
        '
        Me.VaPKovy2TableAdapter.ClearBeforeFill = True
        '
        'VaPKovy1TableAdapter
        '
        Me.VaPKovy1TableAdapter.ClearBeforeFill = True
        '
        'ZastavarnaKovy2TableAdapter
        '
        Me.ZastavarnaKovy2TableAdapter.ClearBeforeFill = True
        '
        'ZastavarnaKovy1TableAdapter
        '
        Me.ZastavarnaKovy1TableAdapter.ClearBeforeFill = True
        '
        'KomiseKovy3TableAdapter
        '
        Me.KomiseKovy3TableAdapter.ClearBeforeFill = True
        '
        'VaPKovy3TableAdapter
        '
        Me.VaPKovy3TableAdapter.ClearBeforeFill = True
        '
        'ZastavarnaKovy3TableAdapter
        '
        Me.ZastavarnaKovy3TableAdapter.ClearBeforeFill = True
        '
        'ZastvarnaVysledkyBindingSource
        '
        Me.ZastvarnaVysledkyBindingSource.DataMember = "ZastvarnaVysledky"
        Me.ZastvarnaVysledkyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastvarnaVysledky1BindingSource
        '
        Me.ZastvarnaVysledky1BindingSource.DataMember = "ZastvarnaVysledky1"
        Me.ZastvarnaVysledky1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastvarnaVysledky1TableAdapter
        '
        Me.ZastvarnaVysledky1TableAdapter.ClearBeforeFill = True
        '
        'VaPVysledky1TableAdapter
        '
        Me.VaPVysledky1TableAdapter.ClearBeforeFill = True
        '
        'VaPVysledky1BindingSource
        '
        Me.VaPVysledky1BindingSource.DataMember = "VaPVysledky1"
        Me.VaPVysledky1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'VaPVysledkyTableAdapter
        '
        Me.VaPVysledkyTableAdapter.ClearBeforeFill = True
        '
        'VaPVysledkyBindingSource
        '
        Me.VaPVysledkyBindingSource.DataMember = "VaPVysledky"
        Me.VaPVysledkyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'KomiseVysledkyBindingSource
        '
        Me.KomiseVysledkyBindingSource.DataMember = "KomiseVysledky"
        Me.KomiseVysledkyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'KomiseVysledkyTableAdapter
        '
        Me.KomiseVysledkyTableAdapter.ClearBeforeFill = True
        '
        'KomiseVysledky1BindingSource
        '
        Me.KomiseVysledky1BindingSource.DataMember = "KomiseVysledky1"
        Me.KomiseVysledky1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'KomiseVysledky1TableAdapter
        '
        Me.KomiseVysledky1TableAdapter.ClearBeforeFill = True
        '
        'MaloobchodVysledkyBindingSource
        '
        Me.MaloobchodVysledkyBindingSource.DataMember = "MaloobchodVysledky"
        Me.MaloobchodVysledkyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodVysledkyTableAdapter
        '
        Me.MaloobchodVysledkyTableAdapter.ClearBeforeFill = True
        '
        'MaloobchodVysledky1BindingSource
        '
        Me.MaloobchodVysledky1BindingSource.DataMember = "MaloobchodVysledky1"
        Me.MaloobchodVysledky1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodVysledky1TableAdapter
        '
        Me.MaloobchodVysledky1TableAdapter.ClearBeforeFill = True
        '
        'HodnoceniTableAdapter
        '
        Me.HodnoceniTableAdapter.ClearBeforeFill = True
        '
        'DnuZastavyTableAdapter
        '
        Me.DnuZastavyTableAdapter.ClearBeforeFill = True
        '
        'PrintPreviewDialog4
        '
        Me.PrintPreviewDialog4.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog4.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog4.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog4.Document = Me.PrintDocument4
        Me.PrintPreviewDialog4.Enabled = True
        Me.PrintPreviewDialog4.Icon = CType(resources.GetObject("PrintPreviewDialog4.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog4.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog4.Visible = False
        '
        'PageSetupDialog4
        '
        Me.PageSetupDialog4.Document = Me.PrintDocument4
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument4
        '
        'ZastvarnaVysledky11TableAdapter
        '
        Me.ZastvarnaVysledky11TableAdapter.ClearBeforeFill = True
        '
        'ZastvarnaVysledky11BindingSource
        '
        Me.ZastvarnaVysledky11BindingSource.DataMember = "ZastvarnaVysledky11"
        Me.ZastvarnaVysledky11BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavrnaVysledkyZrusenoBindingSource
        '
        Me.ZastavrnaVysledkyZrusenoBindingSource.DataMember = "ZastavrnaVysledkyZruseno"
        Me.ZastavrnaVysledkyZrusenoBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'ZastavrnaVysledkyZrusenoTableAdapter
        '
        Me.ZastavrnaVysledkyZrusenoTableAdapter.ClearBeforeFill = True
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
        'VaPVysledkyZrusenoBindingSource
        '
        Me.VaPVysledkyZrusenoBindingSource.DataMember = "VaPVysledkyZruseno"
        Me.VaPVysledkyZrusenoBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'VaPVysledkyZrusenoTableAdapter
        '
        Me.VaPVysledkyZrusenoTableAdapter.ClearBeforeFill = True
        '
        'KomiseVysledky2TableAdapter
        '
        Me.KomiseVysledky2TableAdapter.ClearBeforeFill = True
        '
        'KomiseVysledky2BindingSource
        '
        Me.KomiseVysledky2BindingSource.DataMember = "KomiseVysledky2"
        Me.KomiseVysledky2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'KomiseVysledky21BindingSource
        '
        Me.KomiseVysledky21BindingSource.DataMember = "KomiseVysledky21"
        Me.KomiseVysledky21BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'KomiseVysledky21TableAdapter
        '
        Me.KomiseVysledky21TableAdapter.ClearBeforeFill = True
        '
        'VaPVysledkySklademTableAdapter
        '
        Me.VaPVysledkySklademTableAdapter.ClearBeforeFill = True
        '
        'VaPVysledkySklademBindingSource
        '
        Me.VaPVysledkySklademBindingSource.DataMember = "VaPVysledkySkladem"
        Me.VaPVysledkySklademBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'MaloobchodVysledky11TableAdapter
        '
        Me.MaloobchodVysledky11TableAdapter.ClearBeforeFill = True
        '
        'MaloobchodVysledky11BindingSource
        '
        Me.MaloobchodVysledky11BindingSource.DataMember = "MaloobchodVysledky11"
        Me.MaloobchodVysledky11BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'VysledkyPokladnaUrokyBindingSource
        '
        Me.VysledkyPokladnaUrokyBindingSource.DataMember = "VysledkyPokladnaUroky"
        Me.VysledkyPokladnaUrokyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'VysledkyPokladnaUrokyTableAdapter
        '
        Me.VysledkyPokladnaUrokyTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Nastaveni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Nastaveni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nastaveni"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.P7.ResumeLayout(False)
        Me.P7.PerformLayout()
        Me.P1.ResumeLayout(False)
        Me.P1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HodnoceniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DnuZastavyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnuZastavyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TabPageEET.ResumeLayout(False)
        Me.TabPageEET.PerformLayout()
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox50.PerformLayout()
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.OpravneniDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpravneniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel143.ResumeLayout(False)
        Me.Panel151.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel157.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel180.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageCel.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl6.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.Panel129.ResumeLayout(False)
        Me.Panel129.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox56.PerformLayout()
        Me.GroupBox55.ResumeLayout(False)
        Me.GroupBox55.PerformLayout()
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBox54.PerformLayout()
        CType(Me.KomiseKovy3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomiseKovy2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomiseKovyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomiseKovy1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox53.PerformLayout()
        CType(Me.VaPKovy3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VaPKovyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VaPKovy2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VaPKovy1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox52.PerformLayout()
        CType(Me.ZastavarnaKovy3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaKovyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaKovy1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaKovy2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DochazkaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dochazka2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage23.PerformLayout()
        CType(Me.SkupinyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdresarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage26.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.InfoFyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.Dochazka1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastvarnaVysledkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastvarnaVysledky1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VaPVysledky1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VaPVysledkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomiseVysledkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomiseVysledky1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodVysledkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodVysledky1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastvarnaVysledky11BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavrnaVysledkyZrusenoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZastavarnaVysledkyPrevedenoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VaPVysledkyZrusenoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomiseVysledky2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomiseVysledky21BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VaPVysledkySklademBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaloobchodVysledky11BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VysledkyPokladnaUrokyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
