<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rovescia
    Inherits System.Windows.Forms.Form

    'Form" esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'Editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rovescia))
        Me.tcent = New System.Windows.Forms.TextBox
        Me.tsecondi = New System.Windows.Forms.TextBox
        Me.tminuti = New System.Windows.Forms.TextBox
        Me.tore = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.creset = New System.Windows.Forms.Button
        Me.cstart = New System.Windows.Forms.Button
        Me.cstop = New System.Windows.Forms.Button
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lcentesimi = New System.Windows.Forms.Label
        Me.lsecondi = New System.Windows.Forms.Label
        Me.lminuti = New System.Windows.Forms.Label
        Me.lore = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tcent
        '
        Me.tcent.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcent.Location = New System.Drawing.Point(577, 27)
        Me.tcent.Name = "tcent"
        Me.tcent.Size = New System.Drawing.Size(165, 116)
        Me.tcent.TabIndex = 7
        Me.tcent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tsecondi
        '
        Me.tsecondi.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsecondi.Location = New System.Drawing.Point(390, 27)
        Me.tsecondi.Name = "tsecondi"
        Me.tsecondi.Size = New System.Drawing.Size(165, 116)
        Me.tsecondi.TabIndex = 6
        Me.tsecondi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tminuti
        '
        Me.tminuti.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tminuti.Location = New System.Drawing.Point(205, 27)
        Me.tminuti.Name = "tminuti"
        Me.tminuti.Size = New System.Drawing.Size(165, 116)
        Me.tminuti.TabIndex = 5
        Me.tminuti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tore
        '
        Me.tore.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tore.Location = New System.Drawing.Point(20, 27)
        Me.tore.Name = "tore"
        Me.tore.Size = New System.Drawing.Size(165, 116)
        Me.tore.TabIndex = 4
        Me.tore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'creset
        '
        Me.creset.Location = New System.Drawing.Point(424, 211)
        Me.creset.Name = "creset"
        Me.creset.Size = New System.Drawing.Size(110, 49)
        Me.creset.TabIndex = 10
        Me.creset.Text = "RESET"
        Me.creset.UseVisualStyleBackColor = True
        '
        'cstart
        '
        Me.cstart.Location = New System.Drawing.Point(192, 211)
        Me.cstart.Name = "cstart"
        Me.cstart.Size = New System.Drawing.Size(110, 49)
        Me.cstart.TabIndex = 9
        Me.cstart.Text = "START"
        Me.cstart.UseVisualStyleBackColor = True
        '
        'cstop
        '
        Me.cstop.Enabled = False
        Me.cstop.Location = New System.Drawing.Point(308, 211)
        Me.cstop.Name = "cstop"
        Me.cstop.Size = New System.Drawing.Size(110, 49)
        Me.cstop.TabIndex = 8
        Me.cstop.Text = "STOP"
        Me.cstop.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(20, 171)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(722, 34)
        Me.ProgressBar1.TabIndex = 11
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(768, 24)
        Me.MenuStrip1.TabIndex = 12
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
        'lcentesimi
        '
        Me.lcentesimi.AutoSize = True
        Me.lcentesimi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcentesimi.Location = New System.Drawing.Point(631, 146)
        Me.lcentesimi.Name = "lcentesimi"
        Me.lcentesimi.Size = New System.Drawing.Size(51, 20)
        Me.lcentesimi.TabIndex = 16
        Me.lcentesimi.Text = "Cents"
        '
        'lsecondi
        '
        Me.lsecondi.AutoSize = True
        Me.lsecondi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsecondi.Location = New System.Drawing.Point(436, 146)
        Me.lsecondi.Name = "lsecondi"
        Me.lsecondi.Size = New System.Drawing.Size(72, 20)
        Me.lsecondi.TabIndex = 15
        Me.lsecondi.Text = "Seconds"
        '
        'lminuti
        '
        Me.lminuti.AutoSize = True
        Me.lminuti.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lminuti.Location = New System.Drawing.Point(253, 146)
        Me.lminuti.Name = "lminuti"
        Me.lminuti.Size = New System.Drawing.Size(65, 20)
        Me.lminuti.TabIndex = 14
        Me.lminuti.Text = "Minutes"
        '
        'lore
        '
        Me.lore.AutoSize = True
        Me.lore.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lore.Location = New System.Drawing.Point(78, 146)
        Me.lore.Name = "lore"
        Me.lore.Size = New System.Drawing.Size(52, 20)
        Me.lore.TabIndex = 13
        Me.lore.Text = "Hours"
        '
        'rovescia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 272)
        Me.Controls.Add(Me.lcentesimi)
        Me.Controls.Add(Me.lsecondi)
        Me.Controls.Add(Me.lminuti)
        Me.Controls.Add(Me.lore)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.creset)
        Me.Controls.Add(Me.cstart)
        Me.Controls.Add(Me.cstop)
        Me.Controls.Add(Me.tcent)
        Me.Controls.Add(Me.tsecondi)
        Me.Controls.Add(Me.tminuti)
        Me.Controls.Add(Me.tore)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "rovescia"
        Me.Text = "Count down"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tcent As System.Windows.Forms.TextBox
    Friend WithEvents tsecondi As System.Windows.Forms.TextBox
    Friend WithEvents tminuti As System.Windows.Forms.TextBox
    Friend WithEvents tore As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents creset As System.Windows.Forms.Button
    Friend WithEvents cstart As System.Windows.Forms.Button
    Friend WithEvents cstop As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lcentesimi As System.Windows.Forms.Label
    Friend WithEvents lsecondi As System.Windows.Forms.Label
    Friend WithEvents lminuti As System.Windows.Forms.Label
    Friend WithEvents lore As System.Windows.Forms.Label
End Class
