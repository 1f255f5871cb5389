<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PokladnaNova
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me._MyDatabase_1DataSet = New GardeLor._MyDatabase_1DataSet()
        Me.IDPokladny1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDPokladny1TableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.IDPokladny1TableAdapter()
        Me.PokladnaPoznamkyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PokladnaPoznamkyTableAdapter = New GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaPoznamkyTableAdapter()
        Me.rbVklad = New System.Windows.Forms.RadioButton()
        Me.rbVyber = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tCastka = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbPoznamka = New System.Windows.Forms.ComboBox()
        Me.btUlozit = New System.Windows.Forms.Button()
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDPokladny1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PokladnaPoznamkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_MyDatabase_1DataSet
        '
        Me._MyDatabase_1DataSet.DataSetName = "_MyDatabase_1DataSet"
        Me._MyDatabase_1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IDPokladny1BindingSource
        '
        Me.IDPokladny1BindingSource.DataMember = "IDPokladny1"
        Me.IDPokladny1BindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'IDPokladny1TableAdapter
        '
        Me.IDPokladny1TableAdapter.ClearBeforeFill = True
        '
        'PokladnaPoznamkyBindingSource
        '
        Me.PokladnaPoznamkyBindingSource.DataMember = "PokladnaPoznamky"
        Me.PokladnaPoznamkyBindingSource.DataSource = Me._MyDatabase_1DataSet
        '
        'PokladnaPoznamkyTableAdapter
        '
        Me.PokladnaPoznamkyTableAdapter.ClearBeforeFill = True
        '
        'rbVklad
        '
        Me.rbVklad.AutoSize = True
        Me.rbVklad.Checked = True
        Me.rbVklad.Location = New System.Drawing.Point(15, 12)
        Me.rbVklad.Name = "rbVklad"
        Me.rbVklad.Size = New System.Drawing.Size(52, 17)
        Me.rbVklad.TabStop = True
        Me.rbVklad.Text = "Vklad"
        '
        'rbVyber
        '
        Me.rbVyber.AutoSize = True
        Me.rbVyber.Location = New System.Drawing.Point(100, 12)
        Me.rbVyber.Name = "rbVyber"
        Me.rbVyber.Size = New System.Drawing.Size(52, 17)
        Me.rbVyber.Text = "Výběr"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Částka:"
        '
        'tCastka
        '
        Me.tCastka.Location = New System.Drawing.Point(80, 42)
        Me.tCastka.Name = "tCastka"
        Me.tCastka.Size = New System.Drawing.Size(120, 20)
        Me.tCastka.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Poznámka:"
        '
        'cbPoznamka
        '
        Me.cbPoznamka.DataSource = Me.PokladnaPoznamkyBindingSource
        Me.cbPoznamka.DisplayMember = "PokladnaText"
        Me.cbPoznamka.Location = New System.Drawing.Point(80, 72)
        Me.cbPoznamka.Name = "cbPoznamka"
        Me.cbPoznamka.Size = New System.Drawing.Size(300, 21)
        Me.cbPoznamka.TabIndex = 2
        '
        'btUlozit
        '
        Me.btUlozit.Location = New System.Drawing.Point(305, 105)
        Me.btUlozit.Name = "btUlozit"
        Me.btUlozit.Size = New System.Drawing.Size(75, 25)
        Me.btUlozit.TabIndex = 3
        Me.btUlozit.Text = "Uložit"
        '
        'PokladnaNova
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 142)
        Me.Controls.Add(Me.rbVklad)
        Me.Controls.Add(Me.rbVyber)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tCastka)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbPoznamka)
        Me.Controls.Add(Me.btUlozit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "PokladnaNova"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pokladna - nový záznam"
        CType(Me._MyDatabase_1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDPokladny1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PokladnaPoznamkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_1DataSet As GardeLor._MyDatabase_1DataSet
    Friend WithEvents IDPokladny1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDPokladny1TableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.IDPokladny1TableAdapter
    Friend WithEvents PokladnaPoznamkyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PokladnaPoznamkyTableAdapter As GardeLor._MyDatabase_1DataSetTableAdapters.PokladnaPoznamkyTableAdapter
    Friend WithEvents rbVklad As System.Windows.Forms.RadioButton
    Friend WithEvents rbVyber As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tCastka As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbPoznamka As System.Windows.Forms.ComboBox
    Friend WithEvents btUlozit As System.Windows.Forms.Button
End Class
