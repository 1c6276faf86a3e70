' Sets the About window's title and close-button caption from a two-letter language code read from
' the first line of settings.ini, and closes the window when that button is clicked.
Imports System.IO
Public Class About

    Dim lang As String

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The relative path is resolved against the process's current working directory, not
        ' necessarily the executable's folder.
        Dim reader As New StreamReader("settings.ini")
        Dim l As String
        l = reader.ReadLine()
        ' Mid is 1-based, so this takes characters five and six; a first line of four prefix
        ' characters followed by "fr" yields "fr".
        lang = Mid(l, 5, 2)
        reader.Close()

        ' A code matching no case leaves the designer's default text in place.
        Select Case lang
            Case Is = "en"
                Me.Text = "About"
                Me.cesci.Text = "Close"

            Case Is = "fr"
                Me.Text = "Informations"
                Me.cesci.Text = "Fermer"

            Case Is = "sp"
                Me.Text = "Información"
                Me.cesci.Text = "Cerrar"

            Case Is = "it"
                Me.Text = "Informazioni sul software"
                Me.cesci.Text = "Chiudi"

            Case Is = "dt"
                Me.Text = "Informationen"
                Me.cesci.Text = "Schließen"

            Case Is = "ch"
                Me.Text = "信息"
                Me.cesci.Text = "关闭"

            Case Is = "ar"
                Me.Text = "معلومات"
                Me.cesci.Text = "إغلاق"

        End Select

    End Sub


    Private Sub cesci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cesci.Click
        Me.Close()
    End Sub

End Class
