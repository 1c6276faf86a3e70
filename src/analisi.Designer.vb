<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class analisi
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
        Me.lnumero = New System.Windows.Forms.Label()
        Me.tnumero = New System.Windows.Forms.TextBox()
        Me.canalizza = New System.Windows.Forms.Button()
        Me.lprimo = New System.Windows.Forms.Label()
        Me.ldivisori = New System.Windows.Forms.Label()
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
        'lnumero
        '
        Me.lnumero.AutoSize = True
        Me.lnumero.Location = New System.Drawing.Point(12, 40)
        Me.lnumero.Name = "lnumero"
        Me.lnumero.Size = New System.Drawing.Size(60, 13)
        Me.lnumero.TabIndex = 1
        Me.lnumero.Text = "Number"
        '
        'tnumero
        '
        Me.tnumero.Location = New System.Drawing.Point(90, 37)
        Me.tnumero.Name = "tnumero"
        Me.tnumero.Size = New System.Drawing.Size(150, 20)
        Me.tnumero.TabIndex = 2
        '
        'canalizza
        '
        Me.canalizza.Location = New System.Drawing.Point(250, 33)
        Me.canalizza.Name = "canalizza"
        Me.canalizza.Size = New System.Drawing.Size(98, 28)
        Me.canalizza.TabIndex = 3
        Me.canalizza.Text = "ANALYSE"
        Me.canalizza.UseVisualStyleBackColor = True
        '
        'lprimo
        '
        Me.lprimo.Location = New System.Drawing.Point(12, 75)
        Me.lprimo.Name = "lprimo"
        Me.lprimo.Size = New System.Drawing.Size(336, 20)
        Me.lprimo.TabIndex = 4
        Me.lprimo.Text = ""
        '
        'ldivisori
        '
        Me.ldivisori.Location = New System.Drawing.Point(12, 100)
        Me.ldivisori.Name = "ldivisori"
        Me.ldivisori.Size = New System.Drawing.Size(336, 120)
        Me.ldivisori.TabIndex = 5
        Me.ldivisori.Text = ""
        '
        'analisi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 230)
        Me.Controls.Add(Me.ldivisori)
        Me.Controls.Add(Me.lprimo)
        Me.Controls.Add(Me.canalizza)
        Me.Controls.Add(Me.tnumero)
        Me.Controls.Add(Me.lnumero)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "analisi"
        Me.Text = "Numerical analysis"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lnumero As System.Windows.Forms.Label
    Friend WithEvents tnumero As System.Windows.Forms.TextBox
    Friend WithEvents canalizza As System.Windows.Forms.Button
    Friend WithEvents lprimo As System.Windows.Forms.Label
    Friend WithEvents ldivisori As System.Windows.Forms.Label
End Class
