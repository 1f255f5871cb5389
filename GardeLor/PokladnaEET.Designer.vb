<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PokladnaEET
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
        Me.DataGridP = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ZasFiltrovat = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ZDatumOd = New System.Windows.Forms.DateTimePicker()
        Me.ZDatumDo = New System.Windows.Forms.DateTimePicker()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.odeslatNaEet = New System.Windows.Forms.Button()
        CType(Me.DataGridP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridP
        '
        Me.DataGridP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridP.Location = New System.Drawing.Point(0, 57)
        Me.DataGridP.Name = "DataGridP"
        Me.DataGridP.Size = New System.Drawing.Size(704, 292)
        Me.DataGridP.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ZasFiltrovat)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.ZDatumOd)
        Me.Panel1.Controls.Add(Me.ZDatumDo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 349)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(704, 57)
        Me.Panel1.TabIndex = 1
        '
        'ZasFiltrovat
        '
        Me.ZasFiltrovat.BackColor = System.Drawing.SystemColors.Control
        Me.ZasFiltrovat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ZasFiltrovat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZasFiltrovat.Location = New System.Drawing.Point(455, 14)
        Me.ZasFiltrovat.Name = "ZasFiltrovat"
        Me.ZasFiltrovat.Size = New System.Drawing.Size(50, 26)
        Me.ZasFiltrovat.TabIndex = 1288
        Me.ZasFiltrovat.Text = "OK"
        Me.ZasFiltrovat.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(230, 21)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 1287
        Me.Label17.Text = "Do data"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(26, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 1286
        Me.Label12.Text = "Od data"
        '
        'ZDatumOd
        '
        Me.ZDatumOd.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ZDatumOd.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ZDatumOd.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.ZDatumOd.Location = New System.Drawing.Point(77, 17)
        Me.ZDatumOd.Name = "ZDatumOd"
        Me.ZDatumOd.Size = New System.Drawing.Size(133, 20)
        Me.ZDatumOd.TabIndex = 1285
        Me.ZDatumOd.Value = New Date(2011, 4, 30, 0, 0, 0, 0)
        '
        'ZDatumDo
        '
        Me.ZDatumDo.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ZDatumDo.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ZDatumDo.CalendarTitleForeColor = System.Drawing.Color.Silver
        Me.ZDatumDo.Location = New System.Drawing.Point(280, 18)
        Me.ZDatumDo.Name = "ZDatumDo"
        Me.ZDatumDo.Size = New System.Drawing.Size(140, 20)
        Me.ZDatumDo.TabIndex = 1284
        Me.ZDatumDo.Value = New Date(2011, 4, 30, 0, 0, 0, 0)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.odeslatNaEet)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(704, 57)
        Me.Panel2.TabIndex = 2
        '
        'odeslatNaEet
        '
        Me.odeslatNaEet.BackColor = System.Drawing.SystemColors.Control
        Me.odeslatNaEet.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.odeslatNaEet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.odeslatNaEet.Location = New System.Drawing.Point(15, 16)
        Me.odeslatNaEet.Name = "odeslatNaEet"
        Me.odeslatNaEet.Size = New System.Drawing.Size(191, 26)
        Me.odeslatNaEet.TabIndex = 1288
        Me.odeslatNaEet.Text = "Odelsat nepředané tržby na EET"
        Me.odeslatNaEet.UseVisualStyleBackColor = False
        '
        'PokladnaEET
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 406)
        Me.Controls.Add(Me.DataGridP)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PokladnaEET"
        Me.Text = "Pokladna EET"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGridP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridP As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ZDatumOd As System.Windows.Forms.DateTimePicker
    Friend WithEvents ZDatumDo As System.Windows.Forms.DateTimePicker
    Friend WithEvents ZasFiltrovat As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents odeslatNaEet As System.Windows.Forms.Button
End Class
