Partial Class Nastaveni
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        'TextBox292
        '
        Me.TextBox292.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KomiseKovyBindingSource, "NakupKomise2", True))
        Me.TextBox292.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox292.Location = New System.Drawing.Point(96, 44)
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.ReadOnly = True
        Me.TextBox292.Size = New System.Drawing.Size(69, 20)
        Me.TextBox292.TabIndex = 16
        Me.TextBox292.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox376
        '
        Me.TextBox376.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KomiseKovyBindingSource, "ProdejKomise3", True))
        Me.TextBox376.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox376.Location = New System.Drawing.Point(96, 70)
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.ReadOnly = True
        Me.TextBox376.Size = New System.Drawing.Size(69, 20)
        Me.TextBox376.TabIndex = 1288
        Me.TextBox376.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox295
        '
        Me.TextBox295.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KomiseKovy1BindingSource, "GramuKomise1", True))
        Me.TextBox295.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox295.Location = New System.Drawing.Point(257, 18)
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.ReadOnly = True
        Me.TextBox295.Size = New System.Drawing.Size(69, 20)
        Me.TextBox295.TabIndex = 21
        Me.TextBox295.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox294
        '
        Me.TextBox294.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KomiseKovy1BindingSource, "NakupKomise2", True))
        Me.TextBox294.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox294.Location = New System.Drawing.Point(257, 44)
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.ReadOnly = True
        Me.TextBox294.Size = New System.Drawing.Size(69, 20)
        Me.TextBox294.TabIndex = 22
        Me.TextBox294.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox305
        '
        Me.TextBox305.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KomiseKovy2BindingSource, "GramuKomise1", True))
        Me.TextBox305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox305.Location = New System.Drawing.Point(424, 18)
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.ReadOnly = True
        Me.TextBox305.Size = New System.Drawing.Size(69, 20)
        Me.TextBox305.TabIndex = 27
        Me.TextBox305.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox303
        '
        Me.TextBox303.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KomiseKovy2BindingSource, "NakupKomise2", True))
        Me.TextBox303.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox303.Location = New System.Drawing.Point(424, 44)
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.ReadOnly = True
        Me.TextBox303.Size = New System.Drawing.Size(69, 20)
        Me.TextBox303.TabIndex = 28
        Me.TextBox303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox317
        '
        Me.TextBox317.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KomiseKovy3BindingSource, "GramuKomise1", True))
        Me.TextBox317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox317.Location = New System.Drawing.Point(594, 18)
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.ReadOnly = True
        Me.TextBox317.Size = New System.Drawing.Size(69, 20)
        Me.TextBox317.TabIndex = 33
        Me.TextBox317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox312
        '
        Me.TextBox312.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KomiseKovy3BindingSource, "NakupKomise2", True))
        Me.TextBox312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox312.Location = New System.Drawing.Point(595, 44)
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.ReadOnly = True
        Me.TextBox312.Size = New System.Drawing.Size(69, 20)
        Me.TextBox312.TabIndex = 34
        Me.TextBox312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.Label282)
        Me.GroupBox53.Controls.Add(Me.Label283)
        Me.GroupBox53.Controls.Add(Me.Label284)
        Me.GroupBox53.Controls.Add(Me.Label286)
        Me.GroupBox53.Controls.Add(Me.Label287)
        Me.GroupBox53.Controls.Add(Me.Label288)
        Me.GroupBox53.Controls.Add(Me.Label290)
        Me.GroupBox53.Controls.Add(Me.Label291)
        Me.GroupBox53.Controls.Add(Me.Label292)
        Me.GroupBox53.Controls.Add(Me.Label294)
        Me.GroupBox53.Controls.Add(Me.Label295)
        Me.GroupBox53.Controls.Add(Me.Label296)
        Me.GroupBox53.Controls.Add(Me.TextBox360)
        Me.GroupBox53.Controls.Add(Me.TextBox291)
        Me.GroupBox53.Controls.Add(Me.TextBox366)
        Me.GroupBox53.Controls.Add(Me.TextBox290)
        Me.GroupBox53.Controls.Add(Me.TextBox378)
        Me.GroupBox53.Controls.Add(Me.TextBox372)
        Me.GroupBox53.Controls.Add(Me.TextBox297)
        Me.GroupBox53.Controls.Add(Me.TextBox296)
        Me.GroupBox53.Controls.Add(Me.TextBox307)
        Me.GroupBox53.Controls.Add(Me.TextBox306)
        Me.GroupBox53.Controls.Add(Me.TextBox321)
        Me.GroupBox53.Controls.Add(Me.TextBox320)
        Me.GroupBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox53.Location = New System.Drawing.Point(37, 127)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(702, 100)
        Me.GroupBox53.TabIndex = 1412
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "VaP"
        Me.GroupBox53.UseCompatibleTextRendering = True
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label282.Location = New System.Drawing.Point(552, 72)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(37, 13)
        Me.Label282.TabIndex = 1400
        Me.Label282.Text = "Prodej"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label283.Location = New System.Drawing.Point(528, 46)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(61, 13)
        Me.Label283.TabIndex = 1399
        Me.Label283.Text = "Vykoupeno"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label284.Location = New System.Drawing.Point(551, 21)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(38, 13)
        Me.Label284.TabIndex = 1398
        Me.Label284.Text = "Gramů"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label286.Location = New System.Drawing.Point(380, 73)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(37, 13)
        Me.Label286.TabIndex = 1396
        Me.Label286.Text = "Prodej"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label287.Location = New System.Drawing.Point(357, 45)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(61, 13)
        Me.Label287.TabIndex = 1395
        Me.Label287.Text = "Vykoupeno"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label288.Location = New System.Drawing.Point(380, 21)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(38, 13)
        Me.Label288.TabIndex = 1394
        Me.Label288.Text = "Gramů"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label290.Location = New System.Drawing.Point(214, 73)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(37, 13)
        Me.Label290.TabIndex = 1392
        Me.Label290.Text = "Prodej"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label291.Location = New System.Drawing.Point(190, 47)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(61, 13)
        Me.Label291.TabIndex = 1391
        Me.Label291.Text = "Vykoupeno"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label292.Location = New System.Drawing.Point(213, 21)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(38, 13)
        Me.Label292.TabIndex = 1390
        Me.Label292.Text = "Gramů"
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label294.Location = New System.Drawing.Point(53, 73)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(37, 13)
        Me.Label294.TabIndex = 1388
        Me.Label294.Text = "Prodej"
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label295.Location = New System.Drawing.Point(29, 47)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(61, 13)
        Me.Label295.TabIndex = 1386
        Me.Label295.Text = "Vykoupeno"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label296.Location = New System.Drawing.Point(52, 21)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(38, 13)
        Me.Label296.TabIndex = 1385
        Me.Label296.Text = "Gramů"
        '
        'TextBox360
        '
        Me.TextBox360.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VaPKovy3BindingSource, "ProdejVaP3", True))
        Me.TextBox360.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox360.Location = New System.Drawing.Point(595, 69)
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.ReadOnly = True
        Me.TextBox360.Size = New System.Drawing.Size(69, 20)
        Me.TextBox360.TabIndex = 1304
        Me.TextBox360.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VaPKovy3BindingSource
        '
        Me.VaPKovy3BindingSource.DataMember = "VaPKovy3"
        Me.VaPKovy3BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'TextBox291
        '
        Me.TextBox291.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VaPKovyBindingSource, "GramuVaP1", True))
        Me.TextBox291.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox291.Location = New System.Drawing.Point(96, 18)
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.ReadOnly = True
        Me.TextBox291.Size = New System.Drawing.Size(69, 20)
        Me.TextBox291.TabIndex = 13
        Me.TextBox291.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VaPKovyBindingSource
        '
        Me.VaPKovyBindingSource.DataMember = "VaPKovy"
        Me.VaPKovyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'TextBox366
        '
        Me.TextBox366.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VaPKovy2BindingSource, "ProdejVaP3", True))
        Me.TextBox366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox366.Location = New System.Drawing.Point(424, 70)
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.ReadOnly = True
        Me.TextBox366.Size = New System.Drawing.Size(69, 20)
        Me.TextBox366.TabIndex = 1298
        Me.TextBox366.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VaPKovy2BindingSource
        '
        Me.VaPKovy2BindingSource.DataMember = "VaPKovy2"
        Me.VaPKovy2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'TextBox290
        '
        Me.TextBox290.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VaPKovyBindingSource, "NakupVaP2", True))
        Me.TextBox290.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox290.Location = New System.Drawing.Point(96, 44)
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.ReadOnly = True
        Me.TextBox290.Size = New System.Drawing.Size(69, 20)
        Me.TextBox290.TabIndex = 14
        Me.TextBox290.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox378
        '
        Me.TextBox378.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VaPKovyBindingSource, "ProdejVaP3", True))
        Me.TextBox378.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox378.Location = New System.Drawing.Point(96, 70)
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.ReadOnly = True
        Me.TextBox378.Size = New System.Drawing.Size(69, 20)
        Me.TextBox378.TabIndex = 1286
        Me.TextBox378.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox372
        '
        Me.TextBox372.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VaPKovy1BindingSource, "ProdejVaP3", True))
        Me.TextBox372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox372.Location = New System.Drawing.Point(257, 70)
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.ReadOnly = True
        Me.TextBox372.Size = New System.Drawing.Size(69, 20)
        Me.TextBox372.TabIndex = 1292
        Me.TextBox372.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VaPKovy1BindingSource
        '
        Me.VaPKovy1BindingSource.DataMember = "VaPKovy1"
        Me.VaPKovy1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'TextBox297
        '
        Me.TextBox297.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VaPKovy1BindingSource, "GramuVaP1", True))
        Me.TextBox297.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox297.Location = New System.Drawing.Point(257, 18)
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.ReadOnly = True
        Me.TextBox297.Size = New System.Drawing.Size(69, 20)
        Me.TextBox297.TabIndex = 19
        Me.TextBox297.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox296
        '
        Me.TextBox296.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VaPKovy1BindingSource, "NakupVaP2", True))
        Me.TextBox296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox296.Location = New System.Drawing.Point(257, 44)
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.ReadOnly = True
        Me.TextBox296.Size = New System.Drawing.Size(69, 20)
        Me.TextBox296.TabIndex = 20
        Me.TextBox296.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox307
        '
        Me.TextBox307.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VaPKovy2BindingSource, "GramuVaP1", True))
        Me.TextBox307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox307.Location = New System.Drawing.Point(424, 18)
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.ReadOnly = True
        Me.TextBox307.Size = New System.Drawing.Size(69, 20)
        Me.TextBox307.TabIndex = 25
        Me.TextBox307.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox306
        '
        Me.TextBox306.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VaPKovy2BindingSource, "NakupVaP2", True))
        Me.TextBox306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox306.Location = New System.Drawing.Point(424, 44)
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.ReadOnly = True
        Me.TextBox306.Size = New System.Drawing.Size(69, 20)
        Me.TextBox306.TabIndex = 26
        Me.TextBox306.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox321
        '
        Me.TextBox321.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VaPKovy3BindingSource, "GramuVaP1", True))
        Me.TextBox321.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox321.Location = New System.Drawing.Point(595, 18)
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.ReadOnly = True
        Me.TextBox321.Size = New System.Drawing.Size(69, 20)
        Me.TextBox321.TabIndex = 31
        Me.TextBox321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox320
        '
        Me.TextBox320.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VaPKovy3BindingSource, "NakupVaP2", True))
        Me.TextBox320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox320.Location = New System.Drawing.Point(595, 43)
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.ReadOnly = True
        Me.TextBox320.Size = New System.Drawing.Size(69, 20)
        Me.TextBox320.TabIndex = 32
        Me.TextBox320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.Label277)
        Me.GroupBox52.Controls.Add(Me.Label278)
        Me.GroupBox52.Controls.Add(Me.Label279)
        Me.GroupBox52.Controls.Add(Me.Label280)
        Me.GroupBox52.Controls.Add(Me.Label273)
        Me.GroupBox52.Controls.Add(Me.Label274)
        Me.GroupBox52.Controls.Add(Me.Label275)
        Me.GroupBox52.Controls.Add(Me.Label276)
        Me.GroupBox52.Controls.Add(Me.Label272)
        Me.GroupBox52.Controls.Add(Me.Label269)
        Me.GroupBox52.Controls.Add(Me.Label270)
        Me.GroupBox52.Controls.Add(Me.Label271)
        Me.GroupBox52.Controls.Add(Me.Label264)
        Me.GroupBox52.Controls.Add(Me.Label268)
        Me.GroupBox52.Controls.Add(Me.Label267)
        Me.GroupBox52.Controls.Add(Me.TextBox362)
        Me.GroupBox52.Controls.Add(Me.Label266)
        Me.GroupBox52.Controls.Add(Me.TextBox380)
        Me.GroupBox52.Controls.Add(Me.TextBox289)
        Me.GroupBox52.Controls.Add(Me.TextBox288)
        Me.GroupBox52.Controls.Add(Me.TextBox302)
        Me.GroupBox52.Controls.Add(Me.TextBox300)
        Me.GroupBox52.Controls.Add(Me.TextBox374)
        Me.GroupBox52.Controls.Add(Me.TextBox368)
        Me.GroupBox52.Controls.Add(Me.TextBox310)
        Me.GroupBox52.Controls.Add(Me.TextBox309)
        Me.GroupBox52.Controls.Add(Me.TextBox325)
        Me.GroupBox52.Controls.Add(Me.TextBox324)
        Me.GroupBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox52.Location = New System.Drawing.Point(37, 18)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(702, 103)
        Me.GroupBox52.TabIndex = 1411
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "Zastavárna"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label277.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label277.Location = New System.Drawing.Point(575, -1)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(106, 16)
        Me.Label277.TabIndex = 1401
        Me.Label277.Text = "Stříbro zlomky"
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label278.Location = New System.Drawing.Point(557, 75)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(31, 13)
        Me.Label278.TabIndex = 1400
        Me.Label278.Text = "Vrátit"
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label279.Location = New System.Drawing.Point(516, 49)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(72, 13)
        Me.Label279.TabIndex = 1399
        Me.Label279.Text = "Zastaveno za"
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label280.Location = New System.Drawing.Point(550, 23)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(38, 13)
        Me.Label280.TabIndex = 1398
        Me.Label280.Text = "Gramů"
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label273.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label273.Location = New System.Drawing.Point(431, -1)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(54, 16)
        Me.Label273.TabIndex = 1397
        Me.Label273.Text = "Stříbro"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label274.Location = New System.Drawing.Point(387, 76)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(31, 13)
        Me.Label274.TabIndex = 1396
        Me.Label274.Text = "Vrátit"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label275.Location = New System.Drawing.Point(346, 50)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(72, 13)
        Me.Label275.TabIndex = 1395
        Me.Label275.Text = "Zastaveno za"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label276.Location = New System.Drawing.Point(380, 24)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(38, 13)
        Me.Label276.TabIndex = 1394
        Me.Label276.Text = "Gramů"
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label272.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label272.Location = New System.Drawing.Point(248, -2)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(95, 16)
        Me.Label272.TabIndex = 1393
        Me.Label272.Text = "Zlato zlomky"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label269.Location = New System.Drawing.Point(220, 76)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(31, 13)
        Me.Label269.TabIndex = 1392
        Me.Label269.Text = "Vrátit"
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label270.Location = New System.Drawing.Point(179, 50)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(72, 13)
        Me.Label270.TabIndex = 1391
        Me.Label270.Text = "Zastaveno za"
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label271.Location = New System.Drawing.Point(213, 24)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(38, 13)
        Me.Label271.TabIndex = 1390
        Me.Label271.Text = "Gramů"
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label264.Location = New System.Drawing.Point(59, 76)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(31, 13)
        Me.Label264.TabIndex = 1388
        Me.Label264.Text = "Vrátit"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label268.Location = New System.Drawing.Point(18, 49)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(72, 13)
        Me.Label268.TabIndex = 1386
        Me.Label268.Text = "Zastaveno za"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label267.Location = New System.Drawing.Point(52, 24)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(38, 13)
        Me.Label267.TabIndex = 1385
        Me.Label267.Text = "Gramů"
        '
        'TextBox362
        '
        Me.TextBox362.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZastavarnaKovy3BindingSource, "ProdejZastavarna3", True))
        Me.TextBox362.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox362.Location = New System.Drawing.Point(595, 72)
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.ReadOnly = True
        Me.TextBox362.Size = New System.Drawing.Size(69, 20)
        Me.TextBox362.TabIndex = 1302
        Me.TextBox362.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZastavarnaKovy3BindingSource
        '
        Me.ZastavarnaKovy3BindingSource.DataMember = "ZastavarnaKovy3"
        Me.ZastavarnaKovy3BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label266.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label266.Location = New System.Drawing.Point(111, -2)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(43, 16)
        Me.Label266.TabIndex = 1381
        Me.Label266.Text = "Zlato"
        '
        'TextBox380
        '
        Me.TextBox380.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZastavarnaKovyBindingSource, "ProdejZastavarna3", True))
        Me.TextBox380.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox380.Location = New System.Drawing.Point(96, 73)
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.ReadOnly = True
        Me.TextBox380.Size = New System.Drawing.Size(69, 20)
        Me.TextBox380.TabIndex = 1284
        Me.TextBox380.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZastavarnaKovyBindingSource
        '
        Me.ZastavarnaKovyBindingSource.DataMember = "ZastavarnaKovy"
        Me.ZastavarnaKovyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'TextBox289
        '
        Me.TextBox289.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZastavarnaKovyBindingSource, "ZastavenoZaZastavarna2", True))
        Me.TextBox289.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox289.Location = New System.Drawing.Point(96, 47)
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.ReadOnly = True
        Me.TextBox289.Size = New System.Drawing.Size(69, 20)
        Me.TextBox289.TabIndex = 12
        Me.TextBox289.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox288
        '
        Me.TextBox288.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZastavarnaKovyBindingSource, "GramuZastavarna1", True))
        Me.TextBox288.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox288.Location = New System.Drawing.Point(96, 21)
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.ReadOnly = True
        Me.TextBox288.Size = New System.Drawing.Size(69, 20)
        Me.TextBox288.TabIndex = 11
        Me.TextBox288.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox302
        '
        Me.TextBox302.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZastavarnaKovy1BindingSource, "GramuZastavarna1", True))
        Me.TextBox302.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox302.Location = New System.Drawing.Point(257, 21)
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.ReadOnly = True
        Me.TextBox302.Size = New System.Drawing.Size(69, 20)
        Me.TextBox302.TabIndex = 17
        Me.TextBox302.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZastavarnaKovy1BindingSource
        '
        Me.ZastavarnaKovy1BindingSource.DataMember = "ZastavarnaKovy1"
        Me.ZastavarnaKovy1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'TextBox300
        '
        Me.TextBox300.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZastavarnaKovy1BindingSource, "ZastavenoZaZastavarna2", True))
        Me.TextBox300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox300.Location = New System.Drawing.Point(257, 47)
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.ReadOnly = True
        Me.TextBox300.Size = New System.Drawing.Size(69, 20)
        Me.TextBox300.TabIndex = 18
        Me.TextBox300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox374
        '
        Me.TextBox374.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZastavarnaKovy1BindingSource, "ProdejZastavarna3", True))
        Me.TextBox374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox374.Location = New System.Drawing.Point(257, 73)
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.ReadOnly = True
        Me.TextBox374.Size = New System.Drawing.Size(69, 20)
        Me.TextBox374.TabIndex = 1290
        Me.TextBox374.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox368
        '
        Me.TextBox368.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZastavarnaKovy2BindingSource, "ProdejZastavarna3", True))
        Me.TextBox368.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox368.Location = New System.Drawing.Point(424, 73)
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.ReadOnly = True
        Me.TextBox368.Size = New System.Drawing.Size(69, 20)
        Me.TextBox368.TabIndex = 1296
        Me.TextBox368.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZastavarnaKovy2BindingSource
        '
        Me.ZastavarnaKovy2BindingSource.DataMember = "ZastavarnaKovy2"
        Me.ZastavarnaKovy2BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'TextBox310
        '
        Me.TextBox310.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZastavarnaKovy2BindingSource, "GramuZastavarna1", True))
        Me.TextBox310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox310.Location = New System.Drawing.Point(424, 21)
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.ReadOnly = True
        Me.TextBox310.Size = New System.Drawing.Size(69, 20)
        Me.TextBox310.TabIndex = 23
        Me.TextBox310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox309
        '
        Me.TextBox309.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZastavarnaKovy2BindingSource, "ZastavenoZaZastavarna2", True))
        Me.TextBox309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox309.Location = New System.Drawing.Point(424, 47)
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.ReadOnly = True
        Me.TextBox309.Size = New System.Drawing.Size(69, 20)
        Me.TextBox309.TabIndex = 24
        Me.TextBox309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox325
        '
        Me.TextBox325.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZastavarnaKovy3BindingSource, "GramuZastavarna1", True))
        Me.TextBox325.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox325.Location = New System.Drawing.Point(594, 20)
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.ReadOnly = True
        Me.TextBox325.Size = New System.Drawing.Size(69, 20)
        Me.TextBox325.TabIndex = 29
        Me.TextBox325.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox324
        '
        Me.TextBox324.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZastavarnaKovy3BindingSource, "ZastavenoZaZastavarna2", True))
        Me.TextBox324.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox324.Location = New System.Drawing.Point(594, 46)
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.ReadOnly = True
        Me.TextBox324.Size = New System.Drawing.Size(69, 20)
        Me.TextBox324.TabIndex = 30
        Me.TextBox324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox342
        '
        Me.TextBox342.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox342.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox342.ForeColor = System.Drawing.Color.Black
        Me.TextBox342.Location = New System.Drawing.Point(745, 328)
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.ReadOnly = True
        Me.TextBox342.Size = New System.Drawing.Size(69, 15)
        Me.TextBox342.TabIndex = 1334
        Me.TextBox342.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox342.Visible = False
        '
        'TextBox331
        '
        Me.TextBox331.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox331.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox331.ForeColor = System.Drawing.Color.Black
        Me.TextBox331.Location = New System.Drawing.Point(246, 310)
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.ReadOnly = True
        Me.TextBox331.Size = New System.Drawing.Size(69, 15)
        Me.TextBox331.TabIndex = 1323
        Me.TextBox331.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox331.Visible = False
        '
        'TextBox330
        '
        Me.TextBox330.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox330.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox330.ForeColor = System.Drawing.Color.Black
        Me.TextBox330.Location = New System.Drawing.Point(210, 329)
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.ReadOnly = True
        Me.TextBox330.Size = New System.Drawing.Size(69, 15)
        Me.TextBox330.TabIndex = 1324
        Me.TextBox330.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox330.Visible = False
        '
        'TextBox329
        '
        Me.TextBox329.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox329.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox329.ForeColor = System.Drawing.Color.Black
        Me.TextBox329.Location = New System.Drawing.Point(395, 310)
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.ReadOnly = True
        Me.TextBox329.Size = New System.Drawing.Size(69, 15)
        Me.TextBox329.TabIndex = 1325
        Me.TextBox329.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox329.Visible = False
        '
        'TextBox328
        '
        Me.TextBox328.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox328.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox328.ForeColor = System.Drawing.Color.Black
        Me.TextBox328.Location = New System.Drawing.Point(360, 329)
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.ReadOnly = True
        Me.TextBox328.Size = New System.Drawing.Size(69, 15)
        Me.TextBox328.TabIndex = 1326
        Me.TextBox328.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox328.Visible = False
        '
        'TextBox327
        '
        Me.TextBox327.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox327.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox327.ForeColor = System.Drawing.Color.Black
        Me.TextBox327.Location = New System.Drawing.Point(547, 310)
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.ReadOnly = True
        Me.TextBox327.Size = New System.Drawing.Size(69, 15)
        Me.TextBox327.TabIndex = 1327
        Me.TextBox327.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox327.Visible = False
        '
        'TextBox326
        '
        Me.TextBox326.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox326.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox326.ForeColor = System.Drawing.Color.Black
        Me.TextBox326.Location = New System.Drawing.Point(510, 329)
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.ReadOnly = True
        Me.TextBox326.Size = New System.Drawing.Size(69, 15)
        Me.TextBox326.TabIndex = 1328
        Me.TextBox326.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox326.Visible = False
        '
        'TextBox333
        '
        Me.TextBox333.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox333.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox333.ForeColor = System.Drawing.Color.Black
        Me.TextBox333.Location = New System.Drawing.Point(710, 309)
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.ReadOnly = True
        Me.TextBox333.Size = New System.Drawing.Size(69, 15)
        Me.TextBox333.TabIndex = 1329
        Me.TextBox333.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox333.Visible = False
        '
        'TextBox332
        '
        Me.TextBox332.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox332.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox332.ForeColor = System.Drawing.Color.Black
        Me.TextBox332.Location = New System.Drawing.Point(672, 328)
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.ReadOnly = True
        Me.TextBox332.Size = New System.Drawing.Size(69, 15)
        Me.TextBox332.TabIndex = 1330
        Me.TextBox332.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox332.Visible = False
        '
        'TextBox352
        '
        Me.TextBox352.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox352.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox352.ForeColor = System.Drawing.Color.Black
        Me.TextBox352.Location = New System.Drawing.Point(583, 329)
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.ReadOnly = True
        Me.TextBox352.Size = New System.Drawing.Size(69, 15)
        Me.TextBox352.TabIndex = 1333
        Me.TextBox352.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox352.Visible = False
        '
        'TextBox356
        '
        Me.TextBox356.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox356.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox356.ForeColor = System.Drawing.Color.Black
        Me.TextBox356.Location = New System.Drawing.Point(283, 329)
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.ReadOnly = True
        Me.TextBox356.Size = New System.Drawing.Size(69, 15)
        Me.TextBox356.TabIndex = 1331
        Me.TextBox356.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox356.Visible = False
        '
        'TextBox354
        '
        Me.TextBox354.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox354.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox354.ForeColor = System.Drawing.Color.Black
        Me.TextBox354.Location = New System.Drawing.Point(433, 329)
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.ReadOnly = True
        Me.TextBox354.Size = New System.Drawing.Size(69, 15)
        Me.TextBox354.TabIndex = 1332
        Me.TextBox354.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox354.Visible = False
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Me.TabControl5)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(784, 537)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "DOCHÁZKA"
        '
        'TabControl5
        '
        Me.TabControl5.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl5.Controls.Add(Me.TabPage24)
        Me.TabControl5.Controls.Add(Me.TabPage25)
        Me.TabControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl5.Location = New System.Drawing.Point(0, 0)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(784, 537)
        Me.TabControl5.TabIndex = 17
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.DataGridView2)
        Me.TabPage24.Location = New System.Drawing.Point(4, 28)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(776, 505)
        Me.TabPage24.TabIndex = 0
        Me.TabPage24.Text = "Seznam"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDochazkyDataGridViewTextBoxColumn, Me.JmenoDataGridViewTextBoxColumn, Me.ZacatekDataGridViewTextBoxColumn, Me.KonecDataGridViewTextBoxColumn, Me.HodinDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.DochazkaBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(54, 37)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(666, 425)
        Me.DataGridView2.TabIndex = 0
        '
        'IDDochazkyDataGridViewTextBoxColumn
        '
        Me.IDDochazkyDataGridViewTextBoxColumn.DataPropertyName = "ID-Dochazky"
        Me.IDDochazkyDataGridViewTextBoxColumn.HeaderText = "ID-Dochazky"
        Me.IDDochazkyDataGridViewTextBoxColumn.Name = "IDDochazkyDataGridViewTextBoxColumn"
        Me.IDDochazkyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JmenoDataGridViewTextBoxColumn
        '
        Me.JmenoDataGridViewTextBoxColumn.DataPropertyName = "Jmeno"
        Me.JmenoDataGridViewTextBoxColumn.HeaderText = "Jméno"
        Me.JmenoDataGridViewTextBoxColumn.Name = "JmenoDataGridViewTextBoxColumn"
        Me.JmenoDataGridViewTextBoxColumn.Width = 200
        '
        'ZacatekDataGridViewTextBoxColumn
        '
        Me.ZacatekDataGridViewTextBoxColumn.DataPropertyName = "Zacatek"
        Me.ZacatekDataGridViewTextBoxColumn.HeaderText = "Začátek"
        Me.ZacatekDataGridViewTextBoxColumn.Name = "ZacatekDataGridViewTextBoxColumn"
        '
        'KonecDataGridViewTextBoxColumn
        '
        Me.KonecDataGridViewTextBoxColumn.DataPropertyName = "Konec"
        Me.KonecDataGridViewTextBoxColumn.HeaderText = "Konec"
        Me.KonecDataGridViewTextBoxColumn.Name = "KonecDataGridViewTextBoxColumn"
        '
        'HodinDataGridViewTextBoxColumn
        '
        Me.HodinDataGridViewTextBoxColumn.DataPropertyName = "Hodin"
        Me.HodinDataGridViewTextBoxColumn.HeaderText = "Hodin"
        Me.HodinDataGridViewTextBoxColumn.Name = "HodinDataGridViewTextBoxColumn"
        '
        'DochazkaBindingSource
        '
        Me.DochazkaBindingSource.DataMember = "Dochazka"
        Me.DochazkaBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'TabPage25
        '
        Me.TabPage25.Controls.Add(Me.DataGridView3)
        Me.TabPage25.Controls.Add(Me.Label30)
        Me.TabPage25.Controls.Add(Me.Label54)
        Me.TabPage25.Controls.Add(Me.Label53)
        Me.TabPage25.Controls.Add(Me.Label20)
        Me.TabPage25.Controls.Add(Me.Label23)
        Me.TabPage25.Controls.Add(Me.Label28)
        Me.TabPage25.Controls.Add(Me.Label29)
        Me.TabPage25.Controls.Add(Me.Label41)
        Me.TabPage25.Controls.Add(Me.Label46)
        Me.TabPage25.Controls.Add(Me.Label47)
        Me.TabPage25.Controls.Add(Me.Label48)
        Me.TabPage25.Controls.Add(Me.Label49)
        Me.TabPage25.Controls.Add(Me.Label50)
        Me.TabPage25.Controls.Add(Me.Label51)
        Me.TabPage25.Controls.Add(Me.Label52)
        Me.TabPage25.Controls.Add(Me.NumericUpDown2)
        Me.TabPage25.Controls.Add(Me.ComboBox1)
        Me.TabPage25.Controls.Add(Me.TextBox71)
        Me.TabPage25.Controls.Add(Me.mesicP)
        Me.TabPage25.Controls.Add(Me.mesicL1)
        Me.TabPage25.Controls.Add(Me.mesicR)
        Me.TabPage25.Controls.Add(Me.mesicZ)
        Me.TabPage25.Controls.Add(Me.mesicS)
        Me.TabPage25.Controls.Add(Me.mesicC1)
        Me.TabPage25.Controls.Add(Me.mesicC)
        Me.TabPage25.Controls.Add(Me.mesicK)
        Me.TabPage25.Controls.Add(Me.mesicD)
        Me.TabPage25.Controls.Add(Me.mesicB)
        Me.TabPage25.Controls.Add(Me.mesicU)
        Me.TabPage25.Controls.Add(Me.mesicL)
    End Sub

End Class
