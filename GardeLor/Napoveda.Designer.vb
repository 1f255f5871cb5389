<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Napoveda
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
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Speciální funkce")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Administrátor")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Obsluha")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Přihlášení", New System.Windows.Forms.TreeNode() {TreeNode26, TreeNode27})
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("VIP")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nastavení", New System.Windows.Forms.TreeNode() {TreeNode29})
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nová zástava")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vrácení zástavy")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kopie smlouvy")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Náhled zástavy")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Filtr")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nastavení zastavárny")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zastavárna", New System.Windows.Forms.TreeNode() {TreeNode31, TreeNode32, TreeNode33, TreeNode34, TreeNode35, TreeNode36})
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nový nákup")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Prodej")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Náhled smlouvy")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vrácení původnímu majiteli")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Reklamace")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Filtr")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nastavení")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Výkup a prodej", New System.Windows.Forms.TreeNode() {TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42, TreeNode43, TreeNode44})
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nový nákup")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Prodej")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Náhled smlouvy")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Reklamace")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Filtr")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Komise", New System.Windows.Forms.TreeNode() {TreeNode46, TreeNode47, TreeNode48, TreeNode49, TreeNode50})
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nový záznam")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Náhled ")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Maloobchod", New System.Windows.Forms.TreeNode() {TreeNode52, TreeNode53})
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pokladna")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Adresář")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aktualizace")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Záloha dat")
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 95.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Panel14, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel32, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(778, 351)
        Me.TableLayoutPanel4.TabIndex = 1264
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.TextBox1)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.ForeColor = System.Drawing.Color.Black
        Me.Panel14.Location = New System.Drawing.Point(231, 3)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(544, 345)
        Me.Panel14.TabIndex = 1260
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(544, 345)
        Me.TextBox1.TabIndex = 0
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.TreeView1)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel32.Location = New System.Drawing.Point(3, 3)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(194, 345)
        Me.Panel32.TabIndex = 1261
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        TreeNode25.Name = "Funkce"
        TreeNode25.Text = "Speciální funkce"
        TreeNode26.Name = "P admin"
        TreeNode26.Text = "Administrátor"
        TreeNode27.Name = "P obsluha"
        TreeNode27.Text = "Obsluha"
        TreeNode28.Name = "Prihlaseni"
        TreeNode28.Text = "Přihlášení"
        TreeNode29.Name = "VIP"
        TreeNode29.Text = "VIP"
        TreeNode30.Name = "Nastaveni"
        TreeNode30.Text = "Nastavení"
        TreeNode31.Name = "Z new"
        TreeNode31.Text = "Nová zástava"
        TreeNode32.Name = "Z vraceni"
        TreeNode32.Text = "Vrácení zástavy"
        TreeNode33.Name = "Z kopie"
        TreeNode33.Text = "Kopie smlouvy"
        TreeNode34.Name = "Z nahled"
        TreeNode34.Text = "Náhled zástavy"
        TreeNode35.Name = "Z filtr"
        TreeNode35.Text = "Filtr"
        TreeNode36.Name = "Z nastaveni"
        TreeNode36.Text = "Nastavení zastavárny"
        TreeNode37.Name = "Zastavarna"
        TreeNode37.Text = "Zastavárna"
        TreeNode38.Name = "V novy"
        TreeNode38.Text = "Nový nákup"
        TreeNode39.Name = "V prodej"
        TreeNode39.Text = "Prodej"
        TreeNode40.Name = "V nahled"
        TreeNode40.Text = "Náhled smlouvy"
        TreeNode41.Name = "V vraceni"
        TreeNode41.Text = "Vrácení původnímu majiteli"
        TreeNode42.Name = "V reklamace"
        TreeNode42.Text = "Reklamace"
        TreeNode43.Name = "V filtr"
        TreeNode43.Text = "Filtr"
        TreeNode44.Name = "V nastaveni"
        TreeNode44.Text = "Nastavení"
        TreeNode45.Name = "Vykup a prodej"
        TreeNode45.Text = "Výkup a prodej"
        TreeNode46.Name = "K novy"
        TreeNode46.Text = "Nový nákup"
        TreeNode47.Name = "K prodej"
        TreeNode47.Text = "Prodej"
        TreeNode48.Name = "K nahled"
        TreeNode48.Text = "Náhled smlouvy"
        TreeNode49.Name = "K reklamace"
        TreeNode49.Text = "Reklamace"
        TreeNode50.Name = "K filtr"
        TreeNode50.Text = "Filtr"
        TreeNode51.Name = "Komise"
        TreeNode51.Text = "Komise"
        TreeNode52.Name = "M novy"
        TreeNode52.Text = "Nový záznam"
        TreeNode53.Name = "M nahled "
        TreeNode53.Text = "Náhled "
        TreeNode54.Name = "Maloobchod"
        TreeNode54.Text = "Maloobchod"
        TreeNode55.Name = "Pokladna"
        TreeNode55.Text = "Pokladna"
        TreeNode56.Name = "Adresar"
        TreeNode56.Text = "Adresář"
        TreeNode57.Name = "Aktualizace"
        TreeNode57.Text = "Aktualizace"
        TreeNode58.Name = "Zaloha dat"
        TreeNode58.Text = "Záloha dat"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode25, TreeNode28, TreeNode30, TreeNode37, TreeNode45, TreeNode51, TreeNode54, TreeNode55, TreeNode56, TreeNode57, TreeNode58})
        Me.TreeView1.Size = New System.Drawing.Size(194, 345)
        Me.TreeView1.TabIndex = 1263
        '
        'Napoveda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(778, 351)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.MaximumSize = New System.Drawing.Size(794, 389)
        Me.MinimumSize = New System.Drawing.Size(794, 389)
        Me.Name = "Napoveda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nápověda"
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
End Class
