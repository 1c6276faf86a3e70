<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class navigazione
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
        Me.wbrowser = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'wbrowser
        '
        Me.wbrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrowser.Location = New System.Drawing.Point(0, 0)
        Me.wbrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrowser.Name = "wbrowser"
        Me.wbrowser.Size = New System.Drawing.Size(800, 600)
        Me.wbrowser.TabIndex = 0
        '
        'navigazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.wbrowser)
        Me.Name = "navigazione"
        Me.Text = "Official web site"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents wbrowser As System.Windows.Forms.WebBrowser
End Class
