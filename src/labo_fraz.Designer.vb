<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class labo_fraz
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
        Me.lfrazione1 = New System.Windows.Forms.Label()
        Me.tnum1 = New System.Windows.Forms.TextBox()
        Me.tden1 = New System.Windows.Forms.TextBox()
        Me.lfrazione2 = New System.Windows.Forms.Label()
        Me.tnum2 = New System.Windows.Forms.TextBox()
        Me.tden2 = New System.Windows.Forms.TextBox()
        Me.csomma = New System.Windows.Forms.Button()
        Me.cdifferenza = New System.Windows.Forms.Button()
        Me.cper = New System.Windows.Forms.Button()
        Me.cdivisione = New System.Windows.Forms.Button()
        Me.lrisultato = New System.Windows.Forms.Label()
        Me.ldecimale = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(380, 24)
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
        'lfrazione1
        '
        Me.lfrazione1.AutoSize = True
        Me.lfrazione1.Location = New System.Drawing.Point(12, 35)
        Me.lfrazione1.Name = "lfrazione1"
        Me.lfrazione1.Size = New System.Drawing.Size(100, 13)
        Me.lfrazione1.TabIndex = 1
        Me.lfrazione1.Text = "First fraction"
        '
        'tnum1
        '
        Me.tnum1.Location = New System.Drawing.Point(12, 55)
        Me.tnum1.Name = "tnum1"
        Me.tnum1.Size = New System.Drawing.Size(100, 20)
        Me.tnum1.TabIndex = 2
        '
        'tden1
        '
        Me.tden1.Location = New System.Drawing.Point(12, 85)
        Me.tden1.Name = "tden1"
        Me.tden1.Size = New System.Drawing.Size(100, 20)
        Me.tden1.TabIndex = 3
        '
        'lfrazione2
        '
        Me.lfrazione2.AutoSize = True
        Me.lfrazione2.Location = New System.Drawing.Point(260, 35)
        Me.lfrazione2.Name = "lfrazione2"
        Me.lfrazione2.Size = New System.Drawing.Size(100, 13)
        Me.lfrazione2.TabIndex = 4
        Me.lfrazione2.Text = "Second fraction"
        '
        'tnum2
        '
        Me.tnum2.Location = New System.Drawing.Point(260, 55)
        Me.tnum2.Name = "tnum2"
        Me.tnum2.Size = New System.Drawing.Size(100, 20)
        Me.tnum2.TabIndex = 5
        '
        'tden2
        '
        Me.tden2.Location = New System.Drawing.Point(260, 85)
        Me.tden2.Name = "tden2"
        Me.tden2.Size = New System.Drawing.Size(100, 20)
        Me.tden2.TabIndex = 6
        '
        'csomma
        '
        Me.csomma.Location = New System.Drawing.Point(130, 35)
        Me.csomma.Name = "csomma"
        Me.csomma.Size = New System.Drawing.Size(50, 30)
        Me.csomma.TabIndex = 7
        Me.csomma.Text = "+"
        Me.csomma.UseVisualStyleBackColor = True
        '
        'cdifferenza
        '
        Me.cdifferenza.Location = New System.Drawing.Point(190, 35)
        Me.cdifferenza.Name = "cdifferenza"
        Me.cdifferenza.Size = New System.Drawing.Size(50, 30)
        Me.cdifferenza.TabIndex = 8
        Me.cdifferenza.Text = "-"
        Me.cdifferenza.UseVisualStyleBackColor = True
        '
        'cper
        '
        Me.cper.Location = New System.Drawing.Point(130, 75)
        Me.cper.Name = "cper"
        Me.cper.Size = New System.Drawing.Size(50, 30)
        Me.cper.TabIndex = 9
        Me.cper.Text = "X"
        Me.cper.UseVisualStyleBackColor = True
        '
        'cdivisione
        '
        Me.cdivisione.Location = New System.Drawing.Point(190, 75)
        Me.cdivisione.Name = "cdivisione"
        Me.cdivisione.Size = New System.Drawing.Size(50, 30)
        Me.cdivisione.TabIndex = 10
        Me.cdivisione.Text = ":"
        Me.cdivisione.UseVisualStyleBackColor = True
        '
        'lrisultato
        '
        Me.lrisultato.Location = New System.Drawing.Point(12, 130)
        Me.lrisultato.Name = "lrisultato"
        Me.lrisultato.Size = New System.Drawing.Size(356, 25)
        Me.lrisultato.TabIndex = 11
        Me.lrisultato.Text = ""
        '
        'ldecimale
        '
        Me.ldecimale.Location = New System.Drawing.Point(12, 165)
        Me.ldecimale.Name = "ldecimale"
        Me.ldecimale.Size = New System.Drawing.Size(356, 25)
        Me.ldecimale.TabIndex = 12
        Me.ldecimale.Text = ""
        '
        'labo_fraz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 250)
        Me.Controls.Add(Me.ldecimale)
        Me.Controls.Add(Me.lrisultato)
        Me.Controls.Add(Me.cdivisione)
        Me.Controls.Add(Me.cper)
        Me.Controls.Add(Me.cdifferenza)
        Me.Controls.Add(Me.csomma)
        Me.Controls.Add(Me.tden2)
        Me.Controls.Add(Me.tnum2)
        Me.Controls.Add(Me.lfrazione2)
        Me.Controls.Add(Me.tden1)
        Me.Controls.Add(Me.tnum1)
        Me.Controls.Add(Me.lfrazione1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "labo_fraz"
        Me.Text = "Laboratory of the fractions"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lfrazione1 As System.Windows.Forms.Label
    Friend WithEvents tnum1 As System.Windows.Forms.TextBox
    Friend WithEvents tden1 As System.Windows.Forms.TextBox
    Friend WithEvents lfrazione2 As System.Windows.Forms.Label
    Friend WithEvents tnum2 As System.Windows.Forms.TextBox
    Friend WithEvents tden2 As System.Windows.Forms.TextBox
    Friend WithEvents csomma As System.Windows.Forms.Button
    Friend WithEvents cdifferenza As System.Windows.Forms.Button
    Friend WithEvents cper As System.Windows.Forms.Button
    Friend WithEvents cdivisione As System.Windows.Forms.Button
    Friend WithEvents lrisultato As System.Windows.Forms.Label
    Friend WithEvents ldecimale As System.Windows.Forms.Label
End Class
