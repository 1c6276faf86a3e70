<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class div2
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ldividendo = New System.Windows.Forms.Label()
        Me.tdividendo = New System.Windows.Forms.TextBox()
        Me.ldivisore = New System.Windows.Forms.Label()
        Me.tdivisore = New System.Windows.Forms.TextBox()
        Me.cdividi = New System.Windows.Forms.Button()
        Me.lquoziente = New System.Windows.Forms.Label()
        Me.lresto = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(360, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ldividendo
        '
        Me.ldividendo.AutoSize = True
        Me.ldividendo.Location = New System.Drawing.Point(12, 40)
        Me.ldividendo.Name = "ldividendo"
        Me.ldividendo.Size = New System.Drawing.Size(60, 13)
        Me.ldividendo.TabIndex = 1
        Me.ldividendo.Text = "Dividend"
        '
        'tdividendo
        '
        Me.tdividendo.Location = New System.Drawing.Point(90, 37)
        Me.tdividendo.Name = "tdividendo"
        Me.tdividendo.Size = New System.Drawing.Size(150, 20)
        Me.tdividendo.TabIndex = 2
        '
        'ldivisore
        '
        Me.ldivisore.AutoSize = True
        Me.ldivisore.Location = New System.Drawing.Point(12, 80)
        Me.ldivisore.Name = "ldivisore"
        Me.ldivisore.Size = New System.Drawing.Size(60, 13)
        Me.ldivisore.TabIndex = 3
        Me.ldivisore.Text = "Divisor"
        '
        'tdivisore
        '
        Me.tdivisore.Location = New System.Drawing.Point(90, 77)
        Me.tdivisore.Name = "tdivisore"
        Me.tdivisore.Size = New System.Drawing.Size(150, 20)
        Me.tdivisore.TabIndex = 4
        '
        'cdividi
        '
        Me.cdividi.Location = New System.Drawing.Point(250, 53)
        Me.cdividi.Name = "cdividi"
        Me.cdividi.Size = New System.Drawing.Size(98, 28)
        Me.cdividi.TabIndex = 5
        Me.cdividi.Text = "DIVIDE"
        Me.cdividi.UseVisualStyleBackColor = True
        '
        'lquoziente
        '
        Me.lquoziente.Location = New System.Drawing.Point(12, 120)
        Me.lquoziente.Name = "lquoziente"
        Me.lquoziente.Size = New System.Drawing.Size(336, 20)
        Me.lquoziente.TabIndex = 6
        Me.lquoziente.Text = ""
        '
        'lresto
        '
        Me.lresto.Location = New System.Drawing.Point(12, 150)
        Me.lresto.Name = "lresto"
        Me.lresto.Size = New System.Drawing.Size(336, 20)
        Me.lresto.TabIndex = 7
        Me.lresto.Text = ""
        '
        'div2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 190)
        Me.Controls.Add(Me.lresto)
        Me.Controls.Add(Me.lquoziente)
        Me.Controls.Add(Me.cdividi)
        Me.Controls.Add(Me.tdivisore)
        Me.Controls.Add(Me.ldivisore)
        Me.Controls.Add(Me.tdividendo)
        Me.Controls.Add(Me.ldividendo)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "div2"
        Me.Text = "Division"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ldividendo As System.Windows.Forms.Label
    Friend WithEvents tdividendo As System.Windows.Forms.TextBox
    Friend WithEvents ldivisore As System.Windows.Forms.Label
    Friend WithEvents tdivisore As System.Windows.Forms.TextBox
    Friend WithEvents cdividi As System.Windows.Forms.Button
    Friend WithEvents lquoziente As System.Windows.Forms.Label
    Friend WithEvents lresto As System.Windows.Forms.Label
End Class
