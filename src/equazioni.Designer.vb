<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class equazioni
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
        Me.lequazione = New System.Windows.Forms.Label()
        Me.la = New System.Windows.Forms.Label()
        Me.ta = New System.Windows.Forms.TextBox()
        Me.lb = New System.Windows.Forms.Label()
        Me.tb = New System.Windows.Forms.TextBox()
        Me.lc = New System.Windows.Forms.Label()
        Me.tc = New System.Windows.Forms.TextBox()
        Me.crisolvi = New System.Windows.Forms.Button()
        Me.lrisultato = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(400, 24)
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
        'lequazione
        '
        Me.lequazione.AutoSize = True
        Me.lequazione.Location = New System.Drawing.Point(12, 35)
        Me.lequazione.Name = "lequazione"
        Me.lequazione.Size = New System.Drawing.Size(200, 13)
        Me.lequazione.TabIndex = 1
        Me.lequazione.Text = "a x² + b x + c = 0"
        '
        'la
        '
        Me.la.AutoSize = True
        Me.la.Location = New System.Drawing.Point(12, 65)
        Me.la.Name = "la"
        Me.la.Size = New System.Drawing.Size(15, 13)
        Me.la.TabIndex = 2
        Me.la.Text = "a"
        '
        'ta
        '
        Me.ta.Location = New System.Drawing.Point(30, 62)
        Me.ta.Name = "ta"
        Me.ta.Size = New System.Drawing.Size(70, 20)
        Me.ta.TabIndex = 3
        '
        'lb
        '
        Me.lb.AutoSize = True
        Me.lb.Location = New System.Drawing.Point(110, 65)
        Me.lb.Name = "lb"
        Me.lb.Size = New System.Drawing.Size(15, 13)
        Me.lb.TabIndex = 4
        Me.lb.Text = "b"
        '
        'tb
        '
        Me.tb.Location = New System.Drawing.Point(128, 62)
        Me.tb.Name = "tb"
        Me.tb.Size = New System.Drawing.Size(70, 20)
        Me.tb.TabIndex = 5
        '
        'lc
        '
        Me.lc.AutoSize = True
        Me.lc.Location = New System.Drawing.Point(208, 65)
        Me.lc.Name = "lc"
        Me.lc.Size = New System.Drawing.Size(15, 13)
        Me.lc.TabIndex = 6
        Me.lc.Text = "c"
        '
        'tc
        '
        Me.tc.Location = New System.Drawing.Point(226, 62)
        Me.tc.Name = "tc"
        Me.tc.Size = New System.Drawing.Size(70, 20)
        Me.tc.TabIndex = 7
        '
        'crisolvi
        '
        Me.crisolvi.Location = New System.Drawing.Point(306, 58)
        Me.crisolvi.Name = "crisolvi"
        Me.crisolvi.Size = New System.Drawing.Size(82, 28)
        Me.crisolvi.TabIndex = 8
        Me.crisolvi.Text = "SOLVE"
        Me.crisolvi.UseVisualStyleBackColor = True
        '
        'lrisultato
        '
        Me.lrisultato.Location = New System.Drawing.Point(12, 110)
        Me.lrisultato.Name = "lrisultato"
        Me.lrisultato.Size = New System.Drawing.Size(376, 60)
        Me.lrisultato.TabIndex = 9
        Me.lrisultato.Text = ""
        '
        'equazioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 200)
        Me.Controls.Add(Me.lrisultato)
        Me.Controls.Add(Me.crisolvi)
        Me.Controls.Add(Me.tc)
        Me.Controls.Add(Me.lc)
        Me.Controls.Add(Me.tb)
        Me.Controls.Add(Me.lb)
        Me.Controls.Add(Me.ta)
        Me.Controls.Add(Me.la)
        Me.Controls.Add(Me.lequazione)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "equazioni"
        Me.Text = "Equations"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lequazione As System.Windows.Forms.Label
    Friend WithEvents la As System.Windows.Forms.Label
    Friend WithEvents ta As System.Windows.Forms.TextBox
    Friend WithEvents lb As System.Windows.Forms.Label
    Friend WithEvents tb As System.Windows.Forms.TextBox
    Friend WithEvents lc As System.Windows.Forms.Label
    Friend WithEvents tc As System.Windows.Forms.TextBox
    Friend WithEvents crisolvi As System.Windows.Forms.Button
    Friend WithEvents lrisultato As System.Windows.Forms.Label
End Class
