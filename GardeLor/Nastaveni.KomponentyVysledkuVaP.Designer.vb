Partial Class Nastaveni
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(70, 31)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox3.TabIndex = 1421
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(27, 34)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(37, 13)
        Me.Label62.TabIndex = 1420
        Me.Label62.Text = "Měsíc"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.NumericUpDown1.Location = New System.Drawing.Point(70, 58)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(153, 20)
        Me.NumericUpDown1.TabIndex = 1286
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label106.Location = New System.Drawing.Point(37, 60)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(27, 13)
        Me.Label106.TabIndex = 1411
        Me.Label106.Text = "Rok"
        '
        'DatetOd
        '
        Me.DatetOd.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatetOd.CalendarForeColor = System.Drawing.Color.White
        Me.DatetOd.CalendarMonthBackground = System.Drawing.Color.Black
        Me.DatetOd.CalendarTitleBackColor = System.Drawing.Color.Maroon
        Me.DatetOd.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.DatetOd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatetOd.Location = New System.Drawing.Point(260, 31)
        Me.DatetOd.Name = "DatetOd"
        Me.DatetOd.Size = New System.Drawing.Size(152, 20)
        Me.DatetOd.TabIndex = 1280
        '
        'DatetDo
        '
        Me.DatetDo.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatetDo.CalendarForeColor = System.Drawing.Color.White
        Me.DatetDo.CalendarMonthBackground = System.Drawing.Color.Black
        Me.DatetDo.CalendarTitleBackColor = System.Drawing.Color.Maroon
        Me.DatetDo.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.DatetDo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatetDo.Location = New System.Drawing.Point(260, 58)
        Me.DatetDo.Name = "DatetDo"
        Me.DatetDo.Size = New System.Drawing.Size(153, 20)
        Me.DatetDo.TabIndex = 1279
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label104.Location = New System.Drawing.Point(233, 34)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(21, 13)
        Me.Label104.TabIndex = 1409
        Me.Label104.Text = "Od"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label105.Location = New System.Drawing.Point(233, 61)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(21, 13)
        Me.Label105.TabIndex = 1410
        Me.Label105.Text = "Do"
        '
        'Panel143
        '
        Me.Panel143.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel143.Controls.Add(Me.Panel1b)
        Me.Panel143.ForeColor = System.Drawing.Color.White
        Me.Panel143.Location = New System.Drawing.Point(43, 44)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(52, 119)
        Me.Panel143.TabIndex = 1
        '
        'Panel1b
        '
        Me.Panel1b.BackColor = System.Drawing.Color.Green
        Me.Panel1b.ForeColor = System.Drawing.Color.White
        Me.Panel1b.Location = New System.Drawing.Point(28, 0)
        Me.Panel1b.Name = "Panel1b"
        Me.Panel1b.Size = New System.Drawing.Size(20, 2)
        Me.Panel1b.TabIndex = 1417
        '
        'Panel154
        '
        Me.Panel154.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel154.ForeColor = System.Drawing.Color.White
        Me.Panel154.Location = New System.Drawing.Point(391, 44)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(52, 119)
        Me.Panel154.TabIndex = 6
        '
        'Panel148
        '
        Me.Panel148.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel148.ForeColor = System.Drawing.Color.White
        Me.Panel148.Location = New System.Drawing.Point(217, 44)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Size = New System.Drawing.Size(52, 119)
        Me.Panel148.TabIndex = 3
        '
        'Panel153
        '
        Me.Panel153.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel153.ForeColor = System.Drawing.Color.White
        Me.Panel153.Location = New System.Drawing.Point(565, 44)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(52, 119)
        Me.Panel153.TabIndex = 9
        '
        'Panel144
        '
        Me.Panel144.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel144.ForeColor = System.Drawing.Color.White
        Me.Panel144.Location = New System.Drawing.Point(101, 44)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Size = New System.Drawing.Size(52, 119)
        Me.Panel144.TabIndex = 2
        '
        'Panel152
        '
        Me.Panel152.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel152.ForeColor = System.Drawing.Color.White
        Me.Panel152.Location = New System.Drawing.Point(449, 44)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(52, 119)
        Me.Panel152.TabIndex = 7
        '
        'Panel147
        '
        Me.Panel147.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel147.ForeColor = System.Drawing.Color.White
        Me.Panel147.Location = New System.Drawing.Point(275, 44)
        Me.Panel147.Name = "Panel147"
        Me.Panel147.Size = New System.Drawing.Size(52, 119)
        Me.Panel147.TabIndex = 5
        '
        'Panel151
        '
        Me.Panel151.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel151.Controls.Add(Me.Panel11b)
        Me.Panel151.ForeColor = System.Drawing.Color.White
        Me.Panel151.Location = New System.Drawing.Point(623, 44)
        Me.Panel151.Name = "Panel151"
        Me.Panel151.Size = New System.Drawing.Size(52, 119)
        Me.Panel151.TabIndex = 11
        '
        'Panel11b
        '
        Me.Panel11b.BackColor = System.Drawing.Color.Green
        Me.Panel11b.ForeColor = System.Drawing.Color.White
        Me.Panel11b.Location = New System.Drawing.Point(28, 0)
        Me.Panel11b.Name = "Panel11b"
        Me.Panel11b.Size = New System.Drawing.Size(20, 2)
        Me.Panel11b.TabIndex = 1428
        '
        'Panel145
        '
        Me.Panel145.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel145.ForeColor = System.Drawing.Color.White
        Me.Panel145.Location = New System.Drawing.Point(159, 44)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(52, 119)
        Me.Panel145.TabIndex = 2
        '
        'Panel150
        '
        Me.Panel150.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel150.ForeColor = System.Drawing.Color.White
        Me.Panel150.Location = New System.Drawing.Point(507, 44)
        Me.Panel150.Name = "Panel150"
        Me.Panel150.Size = New System.Drawing.Size(52, 119)
        Me.Panel150.TabIndex = 8
        '
        'Panel146
        '
        Me.Panel146.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel146.ForeColor = System.Drawing.Color.White
        Me.Panel146.Location = New System.Drawing.Point(333, 44)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(52, 119)
        Me.Panel146.TabIndex = 4
        '
        'Panel149
        '
        Me.Panel149.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel149.ForeColor = System.Drawing.Color.White
        Me.Panel149.Location = New System.Drawing.Point(681, 44)
        Me.Panel149.Name = "Panel149"
        Me.Panel149.Size = New System.Drawing.Size(52, 119)
        Me.Panel149.TabIndex = 10
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage19.Controls.Add(Me.TextBox40)
        Me.TabPage19.Controls.Add(Me.ProgressBar3)
        Me.TabPage19.Controls.Add(Me.Label118)
        Me.TabPage19.Controls.Add(Me.Label107)
        Me.TabPage19.Controls.Add(Me.Label108)
        Me.TabPage19.Controls.Add(Me.Label109)
        Me.TabPage19.Controls.Add(Me.Label110)
        Me.TabPage19.Controls.Add(Me.Label111)
        Me.TabPage19.Controls.Add(Me.Label112)
        Me.TabPage19.Controls.Add(Me.Label113)
        Me.TabPage19.Controls.Add(Me.Panel44)
        Me.TabPage19.Controls.Add(Me.Label114)
        Me.TabPage19.Controls.Add(Me.Panel43)
        Me.TabPage19.Controls.Add(Me.Label115)
        Me.TabPage19.Controls.Add(Me.Panel42)
        Me.TabPage19.Controls.Add(Me.Label116)
        Me.TabPage19.Controls.Add(Me.Panel40)
        Me.TabPage19.Controls.Add(Me.Label117)
        Me.TabPage19.Controls.Add(Me.Panel39)
        Me.TabPage19.Controls.Add(Me.Panel38)
        Me.TabPage19.Controls.Add(Me.Panel37)
        Me.TabPage19.Controls.Add(Me.Panel36)
        Me.TabPage19.Controls.Add(Me.Panel32)
        Me.TabPage19.Controls.Add(Me.Panel35)
        Me.TabPage19.Controls.Add(Me.Panel34)
        Me.TabPage19.Controls.Add(Me.GroupBox10)
        Me.TabPage19.Controls.Add(Me.Panel166)
        Me.TabPage19.Controls.Add(Me.Panel165)
        Me.TabPage19.Controls.Add(Me.Panel164)
        Me.TabPage19.Controls.Add(Me.Panel162)
        Me.TabPage19.Controls.Add(Me.Panel161)
        Me.TabPage19.Controls.Add(Me.Panel160)
        Me.TabPage19.Controls.Add(Me.Panel159)
        Me.TabPage19.Controls.Add(Me.Panel158)
        Me.TabPage19.Controls.Add(Me.Panel157)
        Me.TabPage19.Controls.Add(Me.Panel156)
        Me.TabPage19.Controls.Add(Me.Panel155)
        Me.TabPage19.Controls.Add(Me.Panel163)
        Me.TabPage19.Controls.Add(Me.GroupBox34)
        Me.TabPage19.Controls.Add(Me.GroupBox19)
        Me.TabPage19.Controls.Add(Me.GroupBox21)
        Me.TabPage19.Controls.Add(Me.GroupBox20)
        Me.TabPage19.Location = New System.Drawing.Point(4, 28)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(776, 505)
        Me.TabPage19.TabIndex = 1
        Me.TabPage19.Text = "Výkup a prodej"
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(44, 170)
        Me.TextBox40.Multiline = True
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(689, 25)
        Me.TextBox40.TabIndex = 1432
        Me.TextBox40.Text = "Graf znázorňuje tržby z prodeje za udaný rok."
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(167, 477)
        Me.ProgressBar3.Maximum = 5
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(450, 15)
        Me.ProgressBar3.TabIndex = 1431
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label118.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label118.Location = New System.Drawing.Point(50, 28)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(37, 13)
        Me.Label118.TabIndex = 1402
        Me.Label118.Text = "Leden"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label107.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label107.Location = New System.Drawing.Point(683, 28)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(48, 13)
        Me.Label107.TabIndex = 1413
        Me.Label107.Text = "Prosinec"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label108.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label108.Location = New System.Drawing.Point(626, 28)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(47, 13)
        Me.Label108.TabIndex = 1412
        Me.Label108.Text = "Listopad"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label109.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label109.Location = New System.Drawing.Point(575, 28)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(33, 13)
        Me.Label109.TabIndex = 1411
        Me.Label109.Text = "Říjen"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label110.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label110.Location = New System.Drawing.Point(518, 28)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(28, 13)
        Me.Label110.TabIndex = 1410
        Me.Label110.Text = "Září"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label111.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label111.Location = New System.Drawing.Point(457, 28)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(35, 13)
        Me.Label111.TabIndex = 1409
        Me.Label111.Text = "Srpen"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label112.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label112.Location = New System.Drawing.Point(390, 28)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(53, 13)
        Me.Label112.TabIndex = 1408
        Me.Label112.Text = "Červenec"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label113.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label113.Location = New System.Drawing.Point(338, 28)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(41, 13)
        Me.Label113.TabIndex = 1407
        Me.Label113.Text = "Červen"
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel44.Location = New System.Drawing.Point(681, 45)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(52, 1)
        Me.Panel44.TabIndex = 9
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label114.Location = New System.Drawing.Point(280, 28)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(41, 13)
        Me.Label114.TabIndex = 1406
        Me.Label114.Text = "Květen"
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel43.Location = New System.Drawing.Point(623, 45)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(52, 1)
        Me.Panel43.TabIndex = 9
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label115.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label115.Location = New System.Drawing.Point(223, 28)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(39, 13)
        Me.Label115.TabIndex = 1405
        Me.Label115.Text = "Duben"
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel42.Location = New System.Drawing.Point(565, 45)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(52, 1)
        Me.Panel42.TabIndex = 8
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label116.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label116.Location = New System.Drawing.Point(164, 28)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(41, 13)
        Me.Label116.TabIndex = 1404
        Me.Label116.Text = "Březen"
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel40.Location = New System.Drawing.Point(449, 45)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(52, 1)
        Me.Panel40.TabIndex = 6
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label117.Location = New System.Drawing.Point(112, 28)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(30, 13)
        Me.Label117.TabIndex = 1403
        Me.Label117.Text = "Únor"
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel39.Location = New System.Drawing.Point(391, 45)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(52, 1)
        Me.Panel39.TabIndex = 5
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel38.Location = New System.Drawing.Point(333, 45)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(52, 1)
        Me.Panel38.TabIndex = 4
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel37.Location = New System.Drawing.Point(275, 45)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(52, 1)
        Me.Panel37.TabIndex = 3
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel36.Location = New System.Drawing.Point(217, 45)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(52, 1)
        Me.Panel36.TabIndex = 2
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel32.Location = New System.Drawing.Point(43, 45)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(52, 1)
        Me.Panel32.TabIndex = 0
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel35.Location = New System.Drawing.Point(159, 45)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(52, 1)
        Me.Panel35.TabIndex = 2
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel34.Location = New System.Drawing.Point(101, 45)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(52, 1)
        Me.Panel34.TabIndex = 1
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ComboBox4)
        Me.GroupBox10.Controls.Add(Me.Label63)
        Me.GroupBox10.Controls.Add(Me.doVaP)
        Me.GroupBox10.Controls.Add(Me.odVaP)
        Me.GroupBox10.Controls.Add(Me.Label125)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox10.Controls.Add(Me.Label127)
        Me.GroupBox10.Controls.Add(Me.Label126)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(167, 358)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(450, 100)
        Me.GroupBox10.TabIndex = 1430
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Filtr"
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Vše", "Leden", "Únor", "Březen", "Duben", "Květen", "Červen", "Červenec", "Srpen", "Září", "Říjen", "Listopad", "Prosinec"})
        Me.ComboBox4.Location = New System.Drawing.Point(70, 31)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox4.TabIndex = 1427
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(25, 33)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(37, 13)
        Me.Label63.TabIndex = 1426
        Me.Label63.Text = "Měsíc"
        '
        'doVaP
        '
        Me.doVaP.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.doVaP.CalendarForeColor = System.Drawing.Color.White
        Me.doVaP.CalendarMonthBackground = System.Drawing.Color.Black
        Me.doVaP.CalendarTitleBackColor = System.Drawing.Color.Maroon
        Me.doVaP.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.doVaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.doVaP.Location = New System.Drawing.Point(281, 58)
        Me.doVaP.Name = "doVaP"
        Me.doVaP.Size = New System.Drawing.Size(153, 20)
        Me.doVaP.TabIndex = 1279
        '
        'odVaP
        '
        Me.odVaP.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.odVaP.CalendarForeColor = System.Drawing.Color.White
        Me.odVaP.CalendarMonthBackground = System.Drawing.Color.Black
        Me.odVaP.CalendarTitleBackColor = System.Drawing.Color.Maroon
        Me.odVaP.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.odVaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.odVaP.Location = New System.Drawing.Point(281, 31)
        Me.odVaP.Name = "odVaP"
        Me.odVaP.Size = New System.Drawing.Size(153, 20)
        Me.odVaP.TabIndex = 1280
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label125.Location = New System.Drawing.Point(35, 61)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(27, 13)
        Me.Label125.TabIndex = 1425
        Me.Label125.Text = "Rok"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.White
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.NumericUpDown3.Location = New System.Drawing.Point(70, 58)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.ReadOnly = True
        Me.NumericUpDown3.Size = New System.Drawing.Size(153, 20)
        Me.NumericUpDown3.TabIndex = 1286
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label127.Location = New System.Drawing.Point(256, 36)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(21, 13)
        Me.Label127.TabIndex = 1423
        Me.Label127.Text = "Od"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label126.Location = New System.Drawing.Point(256, 63)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(21, 13)
        Me.Label126.TabIndex = 1424
        Me.Label126.Text = "Do"
        '
        'Panel166
        '
        Me.Panel166.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel166.ForeColor = System.Drawing.Color.White
        Me.Panel166.Location = New System.Drawing.Point(43, 45)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(52, 119)
        Me.Panel166.TabIndex = 1390
        '
        'Panel165
        '
        Me.Panel165.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel165.ForeColor = System.Drawing.Color.White
        Me.Panel165.Location = New System.Drawing.Point(391, 45)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(52, 119)
        Me.Panel165.TabIndex = 1396
        '
        'Panel164
        '
        Me.Panel164.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel164.ForeColor = System.Drawing.Color.White
        Me.Panel164.Location = New System.Drawing.Point(217, 45)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(52, 119)
        Me.Panel164.TabIndex = 1393
        '
        'Panel162
        '
        Me.Panel162.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel162.ForeColor = System.Drawing.Color.White
        Me.Panel162.Location = New System.Drawing.Point(101, 45)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(52, 119)
        Me.Panel162.TabIndex = 1391
        '
        'Panel161
        '
        Me.Panel161.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel161.ForeColor = System.Drawing.Color.White
        Me.Panel161.Location = New System.Drawing.Point(449, 45)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(52, 119)
        Me.Panel161.TabIndex = 1397
        '
        'Panel160
        '
        Me.Panel160.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel160.ForeColor = System.Drawing.Color.White
        Me.Panel160.Location = New System.Drawing.Point(275, 45)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Size = New System.Drawing.Size(52, 119)
        Me.Panel160.TabIndex = 1395
        '
        'Panel159
        '
        Me.Panel159.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel159.ForeColor = System.Drawing.Color.White
        Me.Panel159.Location = New System.Drawing.Point(623, 45)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(52, 119)
        Me.Panel159.TabIndex = 1401
        '
        'Panel158
        '
        Me.Panel158.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel158.ForeColor = System.Drawing.Color.White
        Me.Panel158.Location = New System.Drawing.Point(159, 45)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(52, 119)
        Me.Panel158.TabIndex = 1392
        '
        'Panel157
        '
        Me.Panel157.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel157.Controls.Add(Me.Panel41)
        Me.Panel157.ForeColor = System.Drawing.Color.White
        Me.Panel157.Location = New System.Drawing.Point(507, 45)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(52, 119)
        Me.Panel157.TabIndex = 1398
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel41.Location = New System.Drawing.Point(1, 0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(52, 1)
        Me.Panel41.TabIndex = 7
        '
        'Panel156
        '
        Me.Panel156.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel156.ForeColor = System.Drawing.Color.White
        Me.Panel156.Location = New System.Drawing.Point(333, 45)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(52, 119)
        Me.Panel156.TabIndex = 1394
        '
        'Panel155
        '
        Me.Panel155.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel155.ForeColor = System.Drawing.Color.White
        Me.Panel155.Location = New System.Drawing.Point(681, 45)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(52, 119)
        Me.Panel155.TabIndex = 1400
        '
        'Panel163
        '
        Me.Panel163.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel163.ForeColor = System.Drawing.Color.White
        Me.Panel163.Location = New System.Drawing.Point(565, 45)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(52, 119)
        Me.Panel163.TabIndex = 1399
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Label89)
        Me.GroupBox34.Controls.Add(Me.txZrusenoVaP)
        Me.GroupBox34.Controls.Add(Me.Label70)
        Me.GroupBox34.Controls.Add(Me.Label69)
        Me.GroupBox34.Controls.Add(Me.txProdano)
        Me.GroupBox34.Controls.Add(Me.Label337)
        Me.GroupBox34.Controls.Add(Me.txVykoupeno)
        Me.GroupBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox34.Location = New System.Drawing.Point(43, 200)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(230, 139)
        Me.GroupBox34.TabIndex = 1426
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Celkem"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label89.Location = New System.Drawing.Point(51, 80)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(46, 13)
        Me.Label89.TabIndex = 1437
        Me.Label89.Text = "Zrušeno"
        '
        'txZrusenoVaP
        '
        Me.txZrusenoVaP.BackColor = System.Drawing.Color.White
        Me.txZrusenoVaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txZrusenoVaP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txZrusenoVaP.Location = New System.Drawing.Point(103, 77)
        Me.txZrusenoVaP.Name = "txZrusenoVaP"
        Me.txZrusenoVaP.ReadOnly = True
        Me.txZrusenoVaP.Size = New System.Drawing.Size(110, 20)
        Me.txZrusenoVaP.TabIndex = 1436
        Me.txZrusenoVaP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label70
        '
        Me.Label70.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label70.Location = New System.Drawing.Point(-418, 80)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(46, 13)
        Me.Label70.TabIndex = 1435
        Me.Label70.Text = "Zrušeno"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(50, 54)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(47, 13)
        Me.Label69.TabIndex = 1433
        Me.Label69.Text = "Prodáno"
        '
        'txProdano
        '
        Me.txProdano.BackColor = System.Drawing.Color.White
        Me.txProdano.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txProdano.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txProdano.Location = New System.Drawing.Point(103, 51)
        Me.txProdano.Name = "txProdano"
        Me.txProdano.ReadOnly = True
        Me.txProdano.Size = New System.Drawing.Size(110, 20)
        Me.txProdano.TabIndex = 1432
        Me.txProdano.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label337.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label337.Location = New System.Drawing.Point(36, 28)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(61, 13)
        Me.Label337.TabIndex = 1429
        Me.Label337.Text = "Vykoupeno"
        '
        'txVykoupeno
        '
        Me.txVykoupeno.BackColor = System.Drawing.Color.White
        Me.txVykoupeno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txVykoupeno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txVykoupeno.Location = New System.Drawing.Point(103, 25)
        Me.txVykoupeno.Name = "txVykoupeno"
        Me.txVykoupeno.ReadOnly = True
        Me.txVykoupeno.Size = New System.Drawing.Size(110, 20)
        Me.txVykoupeno.TabIndex = 1428
        Me.txVykoupeno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.TextBox50)
        Me.GroupBox19.Controls.Add(Me.Label88)
        Me.GroupBox19.Controls.Add(Me.Label94)
        Me.GroupBox19.Controls.Add(Me.txMarzeBezDPHVaP)
        Me.GroupBox19.Controls.Add(Me.txMarzeDPHVaP)
        Me.GroupBox19.Controls.Add(Me.Label145)
        Me.GroupBox19.Controls.Add(Me.txMarzeSDPHVaP)
        Me.GroupBox19.Controls.Add(Me.Label93)
        Me.GroupBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox19.Location = New System.Drawing.Point(279, 201)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(223, 138)
        Me.GroupBox19.TabIndex = 1444
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Marže"
        '
        'TextBox50
        '
        Me.TextBox50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox50.BackColor = System.Drawing.Color.White
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox50.Location = New System.Drawing.Point(-373, 77)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(120, 20)
        Me.TextBox50.TabIndex = 1434
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label88
        '
        Me.Label88.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label88.Location = New System.Drawing.Point(7, 28)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(82, 13)
        Me.Label88.TabIndex = 1443
        Me.Label88.Text = "Marže bez DPH"
        '
        'Label94
        '
        Me.Label94.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label94.Location = New System.Drawing.Point(-425, 80)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(46, 13)
        Me.Label94.TabIndex = 1435
        Me.Label94.Text = "Zrušeno"
        '
        'txMarzeBezDPHVaP
        '
        Me.txMarzeBezDPHVaP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txMarzeBezDPHVaP.BackColor = System.Drawing.Color.White
        Me.txMarzeBezDPHVaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txMarzeBezDPHVaP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txMarzeBezDPHVaP.Location = New System.Drawing.Point(95, 25)
        Me.txMarzeBezDPHVaP.Name = "txMarzeBezDPHVaP"
        Me.txMarzeBezDPHVaP.ReadOnly = True
        Me.txMarzeBezDPHVaP.Size = New System.Drawing.Size(110, 20)
        Me.txMarzeBezDPHVaP.TabIndex = 1442
        Me.txMarzeBezDPHVaP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txMarzeDPHVaP
        '
        Me.txMarzeDPHVaP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txMarzeDPHVaP.BackColor = System.Drawing.Color.White
        Me.txMarzeDPHVaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txMarzeDPHVaP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txMarzeDPHVaP.Location = New System.Drawing.Point(95, 51)
        Me.txMarzeDPHVaP.Name = "txMarzeDPHVaP"
        Me.txMarzeDPHVaP.ReadOnly = True
        Me.txMarzeDPHVaP.Size = New System.Drawing.Size(110, 20)
        Me.txMarzeDPHVaP.TabIndex = 1424
        Me.txMarzeDPHVaP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label145
        '
        Me.Label145.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label145.Location = New System.Drawing.Point(20, 54)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(69, 13)
        Me.Label145.TabIndex = 1426
        Me.Label145.Text = "DPH z marže"
        '
        'txMarzeSDPHVaP
        '
        Me.txMarzeSDPHVaP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txMarzeSDPHVaP.BackColor = System.Drawing.Color.White
        Me.txMarzeSDPHVaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txMarzeSDPHVaP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txMarzeSDPHVaP.Location = New System.Drawing.Point(95, 77)
        Me.txMarzeSDPHVaP.Name = "txMarzeSDPHVaP"
        Me.txMarzeSDPHVaP.ReadOnly = True
        Me.txMarzeSDPHVaP.Size = New System.Drawing.Size(110, 20)
        Me.txMarzeSDPHVaP.TabIndex = 1424
        Me.txMarzeSDPHVaP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label93
        '
        Me.Label93.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label93.Location = New System.Drawing.Point(20, 80)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(70, 13)
        Me.Label93.TabIndex = 1426
        Me.Label93.Text = "Marže s DPH"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.TextBox43)
        Me.GroupBox21.Controls.Add(Me.Label87)
        Me.GroupBox21.Controls.Add(Me.txZiskSDPHVaP)
        Me.GroupBox21.Controls.Add(Me.Label144)
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox21.Location = New System.Drawing.Point(508, 273)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(223, 66)
        Me.GroupBox21.TabIndex = 1446
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Hrubý zisk - PLÁTCE DPH"
        '
        'TextBox43
        '
        Me.TextBox43.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox43.BackColor = System.Drawing.Color.White
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox43.Location = New System.Drawing.Point(-373, 77)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(120, 20)
        Me.TextBox43.TabIndex = 1434
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label87
        '
        Me.Label87.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label87.Location = New System.Drawing.Point(-425, 80)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(46, 13)
        Me.Label87.TabIndex = 1435
        Me.Label87.Text = "Zrušeno"
        '
        'txZiskSDPHVaP
        '
        Me.txZiskSDPHVaP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txZiskSDPHVaP.BackColor = System.Drawing.Color.White
        Me.txZiskSDPHVaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txZiskSDPHVaP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txZiskSDPHVaP.Location = New System.Drawing.Point(94, 29)
        Me.txZiskSDPHVaP.Name = "txZiskSDPHVaP"
        Me.txZiskSDPHVaP.ReadOnly = True
        Me.txZiskSDPHVaP.Size = New System.Drawing.Size(110, 20)
        Me.txZiskSDPHVaP.TabIndex = 1425
        Me.txZiskSDPHVaP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label144
        '
        Me.Label144.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label144.Location = New System.Drawing.Point(32, 32)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(56, 13)
        Me.Label144.TabIndex = 1427
        Me.Label144.Text = "Hrubý zisk"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.TextBox47)
        Me.GroupBox20.Controls.Add(Me.Label92)
        Me.GroupBox20.Controls.Add(Me.txZiskSDPHnVaP)
        Me.GroupBox20.Controls.Add(Me.Label96)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(508, 201)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(223, 66)
        Me.GroupBox20.TabIndex = 1445
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Hrubý zisk - NEPLÁTCE DPH"
        '
        'TextBox47
        '
        Me.TextBox47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox47.BackColor = System.Drawing.Color.White
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox47.Location = New System.Drawing.Point(-373, 77)
    End Sub
End Class
