<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class opzioni
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cautovisita = New System.Windows.Forms.CheckBox
        Me.cautoaggiorna = New System.Windows.Forms.CheckBox
        Me.ccalcolatriceprinc = New System.Windows.Forms.CheckBox
        Me.cselingua = New System.Windows.Forms.ComboBox
        Me.llingua = New System.Windows.Forms.Label
        Me.capplica = New System.Windows.Forms.Button
        Me.cannulla = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cautovisita
        '
        Me.cautovisita.AutoSize = True
        Me.cautovisita.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cautovisita.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cautovisita.Location = New System.Drawing.Point(26, 89)
        Me.cautovisita.Name = "cautovisita"
        Me.cautovisita.Size = New System.Drawing.Size(231, 24)
        Me.cautovisita.TabIndex = 0
        Me.cautovisita.Text = "Auto-visit the official web site"
        Me.cautovisita.UseVisualStyleBackColor = True
        '
        'cautoaggiorna
        '
        Me.cautoaggiorna.AutoSize = True
        Me.cautoaggiorna.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cautoaggiorna.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cautoaggiorna.Location = New System.Drawing.Point(26, 148)
        Me.cautoaggiorna.Name = "cautoaggiorna"
        Me.cautoaggiorna.Size = New System.Drawing.Size(230, 24)
        Me.cautoaggiorna.TabIndex = 1
        Me.cautoaggiorna.Text = "Auto-update to new versions"
        Me.cautoaggiorna.UseVisualStyleBackColor = True
        '
        'ccalcolatriceprinc
        '
        Me.ccalcolatriceprinc.AutoSize = True
        Me.ccalcolatriceprinc.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ccalcolatriceprinc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccalcolatriceprinc.Location = New System.Drawing.Point(26, 208)
        Me.ccalcolatriceprinc.Name = "ccalcolatriceprinc"
        Me.ccalcolatriceprinc.Size = New System.Drawing.Size(267, 24)
        Me.ccalcolatriceprinc.TabIndex = 2
        Me.ccalcolatriceprinc.Text = "Set as default Windows calculator"
        Me.ccalcolatriceprinc.UseVisualStyleBackColor = True
        '
        'cselingua
        '
        Me.cselingua.FormattingEnabled = True
        Me.cselingua.Items.AddRange(New Object() {"English", "Français", "Español", "Italiano", "Deutsch", "中文", "العربية"})
        Me.cselingua.Location = New System.Drawing.Point(225, 34)
        Me.cselingua.Name = "cselingua"
        Me.cselingua.Size = New System.Drawing.Size(203, 21)
        Me.cselingua.TabIndex = 3
        '
        'llingua
        '
        Me.llingua.AutoSize = True
        Me.llingua.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llingua.Location = New System.Drawing.Point(22, 35)
        Me.llingua.Name = "llingua"
        Me.llingua.Size = New System.Drawing.Size(158, 20)
        Me.llingua.TabIndex = 4
        Me.llingua.Text = "Select your language"
        '
        'capplica
        '
        Me.capplica.Location = New System.Drawing.Point(26, 267)
        Me.capplica.Name = "capplica"
        Me.capplica.Size = New System.Drawing.Size(101, 46)
        Me.capplica.TabIndex = 5
        Me.capplica.Text = "APPLY"
        Me.capplica.UseVisualStyleBackColor = True
        '
        'cannulla
        '
        Me.cannulla.Location = New System.Drawing.Point(335, 267)
        Me.cannulla.Name = "cannulla"
        Me.cannulla.Size = New System.Drawing.Size(101, 46)
        Me.cannulla.TabIndex = 6
        Me.cannulla.Text = "CANCEL"
        Me.cannulla.UseVisualStyleBackColor = True
        '
        'opzioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(448, 325)
        Me.Controls.Add(Me.cannulla)
        Me.Controls.Add(Me.capplica)
        Me.Controls.Add(Me.llingua)
        Me.Controls.Add(Me.cselingua)
        Me.Controls.Add(Me.ccalcolatriceprinc)
        Me.Controls.Add(Me.cautoaggiorna)
        Me.Controls.Add(Me.cautovisita)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "opzioni"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cautovisita As System.Windows.Forms.CheckBox
    Friend WithEvents cautoaggiorna As System.Windows.Forms.CheckBox
    Friend WithEvents ccalcolatriceprinc As System.Windows.Forms.CheckBox
    Friend WithEvents cselingua As System.Windows.Forms.ComboBox
    Friend WithEvents llingua As System.Windows.Forms.Label
    Friend WithEvents capplica As System.Windows.Forms.Button
    Friend WithEvents cannulla As System.Windows.Forms.Button
End Class
