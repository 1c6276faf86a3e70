' Shows a settings dialog backed by the four-line settings.ini file in the working directory. On
' load, each line is read in a fixed order and a fixed-position substring gives the language code
' and three yes/no flags, which set the language combo and check boxes. The dialog's own captions
' are then translated into that language. Apply writes the same four lines back in the same order
' and format, then restarts the application so the new settings take effect.
Imports System.IO
Public Class opzioni
    ''' <summary>
    ''' Holds the two-letter code of the current language. It is set only when the file's code
    ''' matches one of the seven known codes, and Apply later overwrites it from the combo
    ''' selection.
    ''' </summary>
    Dim lang As String
    Dim langt As String
    Dim temp As String
    Dim visit As Boolean
    Dim agg As Boolean
    Dim main As Boolean

    Private Sub cannulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cannulla.Click
        Me.Close()
    End Sub

    Private Sub opzioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim fil As New StreamReader("settings.ini")
        Dim rigo As String
        rigo = fil.ReadLine
        ' The first line is expected to be "lan=xx", so characters 5–6 are the code. For example,
        ' "lan=fr" gives "fr" and selects index 1. An unknown code leaves the combo and the
        ' captions unchanged.
        langt = Mid(rigo, 5, 2)
        Select Case langt
            Case "en"
                lang = langt
                cselingua.SelectedIndex = 0
            Case "fr"
                lang = langt
                cselingua.SelectedIndex = 1
            Case "sp"
                lang = langt
                cselingua.SelectedIndex = 2
            Case "it"
                lang = langt
                cselingua.SelectedIndex = 3
            Case "dt"
                lang = langt
                cselingua.SelectedIndex = 4
            Case "ch"
                lang = langt
                cselingua.SelectedIndex = 5
            Case "ar"
                lang = langt
                cselingua.SelectedIndex = 6
        End Select
        rigo = fil.ReadLine
        ' Characters 7–9 follow "visit=". For "visit=no" this gives "no", so any value other than
        ' "yes" clears the box.
        temp = Mid(rigo, 7, 3)
        If temp = "yes" Then
            visit = True
            cautovisita.Checked = True
        Else
            visit = False
            cautovisita.Checked = False
        End If
        rigo = fil.ReadLine
        ' Characters 8–10 follow "update=" in the third line.
        temp = Mid(rigo, 8, 3)
        If temp = "yes" Then
            agg = True
            cautoaggiorna.Checked = True
        Else
            agg = False
            cautoaggiorna.Checked = False
        End If
        rigo = fil.ReadLine
        ' Characters 15–17 follow "setmainwincal=" in the fourth line.
        temp = Mid(rigo, 15, 3)
        If temp = "yes" Then
            main = True
            ccalcolatriceprinc.Checked = True
        Else
            main = False
            ccalcolatriceprinc.Checked = False
        End If
        fil.Close()
        ' Captions are translated by the language read from the file, not by the current combo
        ' selection. A new choice shows only after Apply restarts the application.
        Select Case lang
            Case "en"
                Me.Text = "Settings"
                llingua.Text = "Select your language"
                cautovisita.Text = "Auto-visit the official web site"
                cautoaggiorna.Text = "Auto-update to new versions"
                ccalcolatriceprinc.Text = "Set as default Windows calculator"
            Case "fr"
                Me.Text = "Paramètres"
                llingua.Text = "Choisissez votre langue "
                cautovisita.Text = "Visitez le site web officiel automatiquement"
                cautoaggiorna.Text = "Mise à jour automatique des nouvelles versions"
                ccalcolatriceprinc.Text = "Par défaut la calculatrice de Windows"
            Case "sp"
                Me.Text = "Ajustes"
                llingua.Text = "Seleccione su idioma"
                cautovisita.Text = "Visite el sitio web oficial automáticamente"
                cautoaggiorna.Text = "Actualización a las nuevas versiones automáticamente "
                ccalcolatriceprinc.Text = "Establecer como la calculadora de Windows por defecto"
            Case "it"
                Me.Text = "Impostazioni"
                llingua.Text = "Seleziona la tua lingua"
                cautovisita.Text = "Visita automaticamente il sito ufficiale"
                cautoaggiorna.Text = "Aggiorna automaticamente alle nuove versioni"
                ccalcolatriceprinc.Text = "Imposta come calcolatrice predefinita di Windows"
            Case "dt"
                Me.Text = "Einstellungen"
                llingua.Text = "Wählen Sie Ihre Sprache"
                cautovisita.Text = "Besuchen Sie die offizielle Web-Seite automatisch"
                cautoaggiorna.Text = "Update auf neue Versionen automatisch "
                ccalcolatriceprinc.Text = "Als Standard-Windows-Rechner"
            Case "ch"
                Me.Text = "设置"
                llingua.Text = "选择语言"
                cautovisita.Text = "请访问官方网站自动"
                cautoaggiorna.Text = "更新到新版本自动"
                ccalcolatriceprinc.Text = "设置为默认的Windows计算器"
            Case "ar"
                Me.Text = "إعدادات"
                llingua.Text = "اختر اللغة"
                cautovisita.Text = "زيارة الموقع الرسمي تلقائيا"
                cautoaggiorna.Text = "لتحديث الإصدارات الجديدة تلقائيا"
                ccalcolatriceprinc.Text = "حدد الافتراضي حاسبة ويندوز"
        End Select
    End Sub

    Private Sub capplica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles capplica.Click
        Dim fil As New StreamWriter("settings.ini")
        ' The index-to-code order here must match the order used in opzioni_Load, or a saved
        ' language would reload as a different one. With no selection, lang keeps the value read
        ' at load.
        If cselingua.SelectedIndex = 0 Then
            lang = "en"
        ElseIf cselingua.SelectedIndex = 1 Then
            lang = "fr"
        ElseIf cselingua.SelectedIndex = 2 Then
            lang = "sp"
        ElseIf cselingua.SelectedIndex = 3 Then
            lang = "it"
        ElseIf cselingua.SelectedIndex = 4 Then
            lang = "dt"
        ElseIf cselingua.SelectedIndex = 5 Then
            lang = "ch"
        ElseIf cselingua.SelectedIndex = 6 Then
            lang = "ar"
        End If
        ' The key prefixes and line order written here are what the fixed offsets in opzioni_Load
        ' depend on. Changing either one shifts the substrings that are read back.
        fil.WriteLine("lan=" & lang)
        If cautovisita.Checked = True Then
            fil.WriteLine("visit=yes")
        Else
            fil.WriteLine("visit=no")
        End If
        If cautoaggiorna.Checked Then
            fil.WriteLine("update=yes")
        Else
            fil.WriteLine("update=no")
        End If
        If ccalcolatriceprinc.Checked Then
            fil.WriteLine("setmainwincal=yes")
        Else
            fil.WriteLine("setmainwincal=no")
        End If
        fil.Close()
        ' The file is closed before the restart so the new contents are written before the
        ' application starts again and reads them.
        Application.Restart()
    End Sub
End Class
