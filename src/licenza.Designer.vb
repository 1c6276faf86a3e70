<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class licenza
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
        Me.tuno = New System.Windows.Forms.TextBox()
        Me.cesci = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'tuno
        '
        Me.tuno.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tuno.Location = New System.Drawing.Point(12, 12)
        Me.tuno.Multiline = True
        Me.tuno.Name = "tuno"
        Me.tuno.ReadOnly = True
        Me.tuno.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tuno.Size = New System.Drawing.Size(537, 340)
        Me.tuno.TabIndex = 5
        Me.tuno.Text = "Simplex Calculator is free to use and to copy, and comes with no warranty."
        '
        'cesci
        '
        Me.cesci.Location = New System.Drawing.Point(227, 358)
        Me.cesci.Name = "cesci"
        Me.cesci.Size = New System.Drawing.Size(119, 50)
        Me.cesci.TabIndex = 6
        Me.cesci.Text = "Close"
        Me.cesci.UseVisualStyleBackColor = True
        '
        'licenza
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(561, 420)
        Me.Controls.Add(Me.cesci)
        Me.Controls.Add(Me.tuno)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "licenza"
        Me.Text = "License"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tuno As System.Windows.Forms.TextBox
    Friend WithEvents cesci As System.Windows.Forms.Button
End Class
