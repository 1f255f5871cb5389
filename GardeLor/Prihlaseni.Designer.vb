<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Prihlaseni
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tJmeno = New System.Windows.Forms.TextBox()
        Me.tHeslo = New System.Windows.Forms.TextBox()
        Me.tlOK = New System.Windows.Forms.Button()
        Me.tlStorno = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Jméno"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Heslo"
        '
        'tJmeno
        '
        Me.tJmeno.Location = New System.Drawing.Point(80, 20)
        Me.tJmeno.Name = "tJmeno"
        Me.tJmeno.Size = New System.Drawing.Size(160, 20)
        Me.tJmeno.TabIndex = 0
        '
        'tHeslo
        '
        Me.tHeslo.Location = New System.Drawing.Point(80, 50)
        Me.tHeslo.Name = "tHeslo"
        Me.tHeslo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tHeslo.Size = New System.Drawing.Size(160, 20)
        Me.tHeslo.TabIndex = 1
        '
        'tlOK
        '
        Me.tlOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.tlOK.Location = New System.Drawing.Point(80, 85)
        Me.tlOK.Name = "tlOK"
        Me.tlOK.Size = New System.Drawing.Size(75, 23)
        Me.tlOK.TabIndex = 2
        Me.tlOK.Text = "OK"
        '
        'tlStorno
        '
        Me.tlStorno.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.tlStorno.Location = New System.Drawing.Point(165, 85)
        Me.tlStorno.Name = "tlStorno"
        Me.tlStorno.Size = New System.Drawing.Size(75, 23)
        Me.tlStorno.TabIndex = 3
        Me.tlStorno.Text = "Storno"
        '
        'Prihlaseni
        '
        Me.AcceptButton = Me.tlOK
        Me.CancelButton = Me.tlStorno
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(264, 125)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tJmeno)
        Me.Controls.Add(Me.tHeslo)
        Me.Controls.Add(Me.tlOK)
        Me.Controls.Add(Me.tlStorno)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Prihlaseni"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Přihlášení"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tJmeno As System.Windows.Forms.TextBox
    Friend WithEvents tHeslo As System.Windows.Forms.TextBox
    Friend WithEvents tlOK As System.Windows.Forms.Button
    Friend WithEvents tlStorno As System.Windows.Forms.Button
End Class
