''' <summary>
''' Closes the window when its only button is pressed.
''' </summary>
Public Class licenza

    Private Sub cesci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cesci.Click
        Me.Close()
    End Sub
End Class
