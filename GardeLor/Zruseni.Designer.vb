<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Zruseni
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NerusitSmlouvu = New System.Windows.Forms.Button()
        Me.ZrusitSmluvu = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LbDuvod = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 15)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Popis zrušení zboží"
        '
        'NerusitSmlouvu
        '
        Me.NerusitSmlouvu.Location = New System.Drawing.Point(22, 138)
        Me.NerusitSmlouvu.Name = "NerusitSmlouvu"
        Me.NerusitSmlouvu.Size = New System.Drawing.Size(111, 25)
        Me.NerusitSmlouvu.TabIndex = 14
        Me.NerusitSmlouvu.Text = "Zavřít"
        Me.NerusitSmlouvu.UseVisualStyleBackColor = True
        '
        'ZrusitSmluvu
        '
        Me.ZrusitSmluvu.Location = New System.Drawing.Point(247, 138)
        Me.ZrusitSmluvu.Name = "ZrusitSmluvu"
        Me.ZrusitSmluvu.Size = New System.Drawing.Size(111, 25)
        Me.ZrusitSmluvu.TabIndex = 13
        Me.ZrusitSmluvu.Text = "Provést zrušení"
        Me.ZrusitSmluvu.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(22, 72)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(336, 60)
        Me.TextBox2.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 15)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Vyberte důvod zrušení"
        '
        'LbDuvod
        '
        Me.LbDuvod.DisplayMember = "PredmetZastavarna"
        Me.LbDuvod.FormattingEnabled = True
        Me.LbDuvod.Items.AddRange(New Object() {"Z důvodu zabavení PČR - Číslo jednací:", "Pro nefunkčnost - popsat důvody a způsob likvidace:", "Storno, omyl - pošle zápornou částku na EET:"})
        Me.LbDuvod.Location = New System.Drawing.Point(22, 27)
        Me.LbDuvod.Name = "LbDuvod"
        Me.LbDuvod.Size = New System.Drawing.Size(336, 21)
        Me.LbDuvod.TabIndex = 16
        '
        'Zruseni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(381, 175)
        Me.Controls.Add(Me.LbDuvod)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NerusitSmlouvu)
        Me.Controls.Add(Me.ZrusitSmluvu)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Zruseni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zrušení smlouvy"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NerusitSmlouvu As System.Windows.Forms.Button
    Friend WithEvents ZrusitSmluvu As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LbDuvod As System.Windows.Forms.ComboBox
End Class
