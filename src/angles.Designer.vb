<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class angles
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
        Me.lgradi = New System.Windows.Forms.Label()
        Me.tgradi = New System.Windows.Forms.TextBox()
        Me.lradianti = New System.Windows.Forms.Label()
        Me.tradianti = New System.Windows.Forms.TextBox()
        Me.cgradirad = New System.Windows.Forms.Button()
        Me.cradgradi = New System.Windows.Forms.Button()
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
        'lgradi
        '
        Me.lgradi.AutoSize = True
        Me.lgradi.Location = New System.Drawing.Point(12, 40)
        Me.lgradi.Name = "lgradi"
        Me.lgradi.Size = New System.Drawing.Size(60, 13)
        Me.lgradi.TabIndex = 1
        Me.lgradi.Text = "Degrees"
        '
        'tgradi
        '
        Me.tgradi.Location = New System.Drawing.Point(90, 37)
        Me.tgradi.Name = "tgradi"
        Me.tgradi.Size = New System.Drawing.Size(150, 20)
        Me.tgradi.TabIndex = 2
        '
        'lradianti
        '
        Me.lradianti.AutoSize = True
        Me.lradianti.Location = New System.Drawing.Point(12, 80)
        Me.lradianti.Name = "lradianti"
        Me.lradianti.Size = New System.Drawing.Size(60, 13)
        Me.lradianti.TabIndex = 3
        Me.lradianti.Text = "Radians"
        '
        'tradianti
        '
        Me.tradianti.Location = New System.Drawing.Point(90, 77)
        Me.tradianti.Name = "tradianti"
        Me.tradianti.Size = New System.Drawing.Size(150, 20)
        Me.tradianti.TabIndex = 4
        '
        'cgradirad
        '
        Me.cgradirad.Location = New System.Drawing.Point(250, 33)
        Me.cgradirad.Name = "cgradirad"
        Me.cgradirad.Size = New System.Drawing.Size(98, 28)
        Me.cgradirad.TabIndex = 5
        Me.cgradirad.Text = "To radians"
        Me.cgradirad.UseVisualStyleBackColor = True
        '
        'cradgradi
        '
        Me.cradgradi.Location = New System.Drawing.Point(250, 73)
        Me.cradgradi.Name = "cradgradi"
        Me.cradgradi.Size = New System.Drawing.Size(98, 28)
        Me.cradgradi.TabIndex = 6
        Me.cradgradi.Text = "To degrees"
        Me.cradgradi.UseVisualStyleBackColor = True
        '
        'angles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 160)
        Me.Controls.Add(Me.cradgradi)
        Me.Controls.Add(Me.cgradirad)
        Me.Controls.Add(Me.tradianti)
        Me.Controls.Add(Me.lradianti)
        Me.Controls.Add(Me.tgradi)
        Me.Controls.Add(Me.lgradi)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "angles"
        Me.Text = "Angles"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lgradi As System.Windows.Forms.Label
    Friend WithEvents tgradi As System.Windows.Forms.TextBox
    Friend WithEvents lradianti As System.Windows.Forms.Label
    Friend WithEvents tradianti As System.Windows.Forms.TextBox
    Friend WithEvents cgradirad As System.Windows.Forms.Button
    Friend WithEvents cradgradi As System.Windows.Forms.Button
End Class
