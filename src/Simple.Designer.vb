<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class simple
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
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(simple))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.crad = New System.Windows.Forms.Button()
        Me.cmille = New System.Windows.Forms.Button()
        Me.ccento = New System.Windows.Forms.Button()
        Me.cdieci = New System.Windows.Forms.Button()
        Me.cquadrato = New System.Windows.Forms.Button()
        Me.cuguale = New System.Windows.Forms.Button()
        Me.cper = New System.Windows.Forms.Button()
        Me.cdifferenza = New System.Windows.Forms.Button()
        Me.cdivisione = New System.Windows.Forms.Button()
        Me.csomma = New System.Windows.Forms.Button()
        Me.tuno = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdvancedCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.crad)
        Me.GroupBox1.Controls.Add(Me.cmille)
        Me.GroupBox1.Controls.Add(Me.ccento)
        Me.GroupBox1.Controls.Add(Me.cdieci)
        Me.GroupBox1.Controls.Add(Me.cquadrato)
        Me.GroupBox1.Controls.Add(Me.cuguale)
        Me.GroupBox1.Controls.Add(Me.cper)
        Me.GroupBox1.Controls.Add(Me.cdifferenza)
        Me.GroupBox1.Controls.Add(Me.cdivisione)
        Me.GroupBox1.Controls.Add(Me.csomma)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(237, 224)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "CONTROLS"
        '
        'crad
        '
        Me.crad.Location = New System.Drawing.Point(158, 68)
        Me.crad.Name = "crad"
        Me.crad.Size = New System.Drawing.Size(70, 43)
        Me.crad.TabIndex = 9
        Me.crad.Text = "√x"
        Me.crad.UseVisualStyleBackColor = True
        '
        'cmille
        '
        Me.cmille.Location = New System.Drawing.Point(158, 117)
        Me.cmille.Name = "cmille"
        Me.cmille.Size = New System.Drawing.Size(70, 43)
        Me.cmille.TabIndex = 8
        Me.cmille.Text = "x/1000"
        Me.cmille.UseVisualStyleBackColor = True
        '
        'ccento
        '
        Me.ccento.Location = New System.Drawing.Point(82, 117)
        Me.ccento.Name = "ccento"
        Me.ccento.Size = New System.Drawing.Size(70, 43)
        Me.ccento.TabIndex = 7
        Me.ccento.Text = "x/100"
        Me.ccento.UseVisualStyleBackColor = True
        '
        'cdieci
        '
        Me.cdieci.Location = New System.Drawing.Point(6, 117)
        Me.cdieci.Name = "cdieci"
        Me.cdieci.Size = New System.Drawing.Size(70, 43)
        Me.cdieci.TabIndex = 6
        Me.cdieci.Text = "x/10"
        Me.cdieci.UseVisualStyleBackColor = True
        '
        'cquadrato
        '
        Me.cquadrato.Location = New System.Drawing.Point(82, 68)
        Me.cquadrato.Name = "cquadrato"
        Me.cquadrato.Size = New System.Drawing.Size(70, 43)
        Me.cquadrato.TabIndex = 5
        Me.cquadrato.Text = "x²"
        Me.cquadrato.UseVisualStyleBackColor = True
        '
        'cuguale
        '
        Me.cuguale.Location = New System.Drawing.Point(6, 166)
        Me.cuguale.Name = "cuguale"
        Me.cuguale.Size = New System.Drawing.Size(222, 43)
        Me.cuguale.TabIndex = 4
        Me.cuguale.Text = "="
        Me.cuguale.UseVisualStyleBackColor = True
        '
        'cper
        '
        Me.cper.Location = New System.Drawing.Point(158, 19)
        Me.cper.Name = "cper"
        Me.cper.Size = New System.Drawing.Size(70, 43)
        Me.cper.TabIndex = 3
        Me.cper.Text = "X"
        Me.cper.UseVisualStyleBackColor = True
        '
        'cdifferenza
        '
        Me.cdifferenza.Location = New System.Drawing.Point(82, 19)
        Me.cdifferenza.Name = "cdifferenza"
        Me.cdifferenza.Size = New System.Drawing.Size(70, 43)
        Me.cdifferenza.TabIndex = 2
        Me.cdifferenza.Text = "-"
        Me.cdifferenza.UseVisualStyleBackColor = True
        '
        'cdivisione
        '
        Me.cdivisione.Location = New System.Drawing.Point(6, 68)
        Me.cdivisione.Name = "cdivisione"
        Me.cdivisione.Size = New System.Drawing.Size(70, 43)
        Me.cdivisione.TabIndex = 1
        Me.cdivisione.Text = ":"
        Me.cdivisione.UseVisualStyleBackColor = True
        '
        'csomma
        '
        Me.csomma.Location = New System.Drawing.Point(6, 19)
        Me.csomma.Name = "csomma"
        Me.csomma.Size = New System.Drawing.Size(70, 43)
        Me.csomma.TabIndex = 0
        Me.csomma.Text = "+"
        Me.csomma.UseVisualStyleBackColor = True
        '
        'tuno
        '
        Me.tuno.Location = New System.Drawing.Point(12, 38)
        Me.tuno.Name = "tuno"
        Me.tuno.Size = New System.Drawing.Size(237, 20)
        Me.tuno.TabIndex = 2
        Me.tuno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(260, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdvancedCalculatorToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'AdvancedCalculatorToolStripMenuItem
        '
        Me.AdvancedCalculatorToolStripMenuItem.Name = "AdvancedCalculatorToolStripMenuItem"
        Me.AdvancedCalculatorToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.AdvancedCalculatorToolStripMenuItem.Text = "Standard controls"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'simple
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 300)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.tuno)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "simple"
        Me.Text = "Simple Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents crad As System.Windows.Forms.Button
    Friend WithEvents cmille As System.Windows.Forms.Button
    Friend WithEvents ccento As System.Windows.Forms.Button
    Friend WithEvents cdieci As System.Windows.Forms.Button
    Friend WithEvents cquadrato As System.Windows.Forms.Button
    Friend WithEvents cuguale As System.Windows.Forms.Button
    Friend WithEvents cper As System.Windows.Forms.Button
    Friend WithEvents cdifferenza As System.Windows.Forms.Button
    Friend WithEvents cdivisione As System.Windows.Forms.Button
    Friend WithEvents csomma As System.Windows.Forms.Button
    Friend WithEvents tuno As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
