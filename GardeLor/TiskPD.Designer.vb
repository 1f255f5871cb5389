<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TiskPD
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
        Me.PrintPD = New System.Drawing.Printing.PrintDocument
        Me.PrintDialogPD = New System.Windows.Forms.PrintDialog
        Me.PageSetupDialogPD = New System.Windows.Forms.PageSetupDialog
        Me.PrintPDSeSeznamem = New System.Drawing.Printing.PrintDocument
        Me.SuspendLayout()
        '
        'PrintDialogPD
        '
        Me.PrintDialogPD.UseEXDialog = True
        '
        'TiskPD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Name = "TiskPD"
        Me.Text = "TiskPD"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintPD As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialogPD As System.Windows.Forms.PrintDialog
    Friend WithEvents PageSetupDialogPD As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintPDSeSeznamem As System.Drawing.Printing.PrintDocument
End Class
