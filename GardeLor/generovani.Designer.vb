<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class generovani
    Inherits System.Windows.Forms.Form

    'Form přepisuje metodu Dispose k uvolnění seznamu komponent.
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

    'Vyžadováno pro Design Form
    Private components As System.ComponentModel.IContainer

    'Poznámka: Následující procedura je vyžadována pro Design Form
    'Můžete ji upravovat pomocí Design Form.
    'Neupravujte ji pomocí editoru zdrojového kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tDnu = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.tCisloPokl = New System.Windows.Forms.TextBox()
        Me.tLic = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dnu = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(326, 252)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(198, 28)
        Me.Button1.TabIndex = 1402
        Me.Button1.Text = "Ověřit změnu licenčního klíče"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.dnu)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.tDnu)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.tCisloPokl)
        Me.GroupBox1.Controls.Add(Me.tLic)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(512, 234)
        Me.GroupBox1.TabIndex = 1401
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Licence"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(23, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(188, 13)
        Me.Label6.TabIndex = 1405
        Me.Label6.Text = "Nebo volejte na tel. číslo 555 000 111"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(23, 188)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(388, 13)
        Me.Label5.TabIndex = 1404
        Me.Label5.Text = "Pro zakoupení nové licence zašlete objednávku na email objednavky@vendor.example"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(166, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 13)
        Me.Label4.TabIndex = 1401
        Me.Label4.Text = "dnů do vypršení licence"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(57, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 1400
        Me.Label3.Text = "Zbývá "
        '
        'tDnu
        '
        Me.tDnu.AcceptsTab = True
        Me.tDnu.BackColor = System.Drawing.Color.Lime
        Me.tDnu.Location = New System.Drawing.Point(104, 165)
        Me.tDnu.Name = "tDnu"
        Me.tDnu.ReadOnly = True
        Me.tDnu.Size = New System.Drawing.Size(56, 20)
        Me.tDnu.TabIndex = 1399
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(7, 19)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(77, 13)
        Me.Label66.TabIndex = 1397
        Me.Label66.Text = "Číslo pokladny"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(9, 71)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(75, 13)
        Me.Label39.TabIndex = 1398
        Me.Label39.Text = "Licenční číslo"
        '
        'tCisloPokl
        '
        Me.tCisloPokl.AcceptsTab = True
        Me.tCisloPokl.Location = New System.Drawing.Point(90, 16)
        Me.tCisloPokl.Name = "tCisloPokl"
        Me.tCisloPokl.Size = New System.Drawing.Size(143, 20)
        Me.tCisloPokl.TabIndex = 1396
        '
        'tLic
        '
        Me.tLic.AcceptsTab = True
        Me.tLic.Location = New System.Drawing.Point(90, 68)
        Me.tLic.Multiline = True
        Me.tLic.Name = "tLic"
        Me.tLic.Size = New System.Drawing.Size(390, 47)
        Me.tLic.TabIndex = 1395
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 1407
        Me.Label1.Text = "Dnu licence"
        '
        'dnu
        '
        Me.dnu.AcceptsTab = True
        Me.dnu.Location = New System.Drawing.Point(90, 42)
        Me.dnu.Name = "dnu"
        Me.dnu.Size = New System.Drawing.Size(143, 20)
        Me.dnu.TabIndex = 1406
        Me.dnu.Text = "365"
        '
        'generovani
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(542, 292)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "generovani"
        Me.Text = "generovani"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tDnu As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents tCisloPokl As System.Windows.Forms.TextBox
    Friend WithEvents tLic As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dnu As System.Windows.Forms.TextBox
End Class
