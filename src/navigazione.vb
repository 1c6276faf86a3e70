''' <summary>
''' Opens a fixed web page in the browser control as the window loads.
''' </summary>
Public Class navigazione

    Private Sub navigazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wbrowser.Navigate("http://www.calchome.example/simplex/")
    End Sub
End Class
