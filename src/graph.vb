Public Class graph

    Private Sub cdisegna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdisegna.Click
        If ta.Text = "" Or tb.Text = "" Or tc.Text = "" Then
            MsgBox("Attention. One or more text cases don't contain a value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        If Not IsNumeric(ta.Text) Or Not IsNumeric(tb.Text) Or Not IsNumeric(tc.Text) Then
            MsgBox("Attention. One or more text cases do not contain a numerical value. Please insert a numerical value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        Dim a As Double = Val(ta.Text)
        Dim b As Double = Val(tb.Text)
        Dim c As Double = Val(tc.Text)
        ' The origin is the centre of the picture, and x from -10 to 10 fills its width; y has
        ' the same scale.
        Dim cx As Single = pgrafico.Width / 2
        Dim cy As Single = pgrafico.Height / 2
        Dim scala As Single = pgrafico.Width / 20
        Dim immagine As New Bitmap(pgrafico.Width, pgrafico.Height)
        Dim g As Graphics = Graphics.FromImage(immagine)
        g.Clear(Color.White)
        g.DrawLine(Pens.Black, 0, cy, pgrafico.Width, cy)
        g.DrawLine(Pens.Black, cx, 0, cx, pgrafico.Height)
        Dim penna As New Pen(Color.Red, 2)
        ' Each column of pixels gets its point of the curve, joined to the one before it.
        Dim x As Double
        Dim y, yprima As Single
        For px As Integer = 0 To pgrafico.Width - 1
            x = (px - cx) / scala
            y = cy - (a * x * x + b * x + c) * scala
            If px > 0 Then g.DrawLine(penna, px - 1, yprima, px, y)
            yprima = y
        Next
        penna.Dispose()
        g.Dispose()
        pgrafico.Image = immagine
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
