''' <summary>
''' Main calculator window. Digit buttons build a number in testo, and each operator button checks
''' it, turns a comma into a dot through punto, reads it with Val into a, shows it in ris and stores
''' the pending operation in operazione. cuguale then reads the second operand and computes the
''' result. Unary buttons work on testo at once, and most of them, like cuguale, append an
''' "expression = result" line to registro, which the log menu item writes to a file. The form-level
''' flags shift and radianti choose inverse functions, natural logarithm and angle units. On load
''' the form reads settings.ini and a language file into msgs, and it can call aggiorna to compare a
''' downloaded version number with its own and fetch and start a setup program.
''' </summary>
Public Class index
    ''' <summary>
    ''' Interface texts. index_Load fills only indexes 2 to 12 from the language file; the other
    ''' slots stay Nothing. msgs(9) is the title of the input-check boxes, msgs(10) the empty-input
    ''' text and msgs(11) the non-numeric text.
    ''' </summary>
    Dim msgs(100) As String
    ''' <summary>
    ''' Scan position used by punto, 1-based like Mid.
    ''' </summary>
    Dim cont As Long
    ''' <summary>
    ''' Pending binary operation read by cuguale: "+", "-", "x", ":", "mod" or "enne". It stays
    ''' empty until the first operator button, and while it is empty cuguale computes nothing.
    ''' </summary>
    Dim operazione As String
    Dim stringa As String
    Dim stringa2 As String
    Dim tipo As String
    ''' <summary>
    ''' Left operand of a binary operation, and also the operand of every unary button. A unary
    ''' press between an operator and the first = therefore replaces the left operand that = will
    ''' use.
    ''' </summary>
    Dim a As Double
    ''' <summary>
    ''' Right operand. It is kept after = so that pressing = again applies the same operation and
    ''' value to the shown result.
    ''' </summary>
    Dim b As Double
    Dim c As Double
    ''' <summary>
    ''' Length of the text in punto, and the not yet factored remainder in cscomp.
    ''' </summary>
    Dim n As Double
    ''' <summary>
    ''' Trial divisor in cscomp, starting at 2.
    ''' </summary>
    Dim d As Double
    Dim m As Double
    Dim m2 As Double
    Dim temp As Double
    Dim tempa As Double
    Dim finale As Boolean
    Dim shift As Boolean
    Dim first As Boolean
    ''' <summary>
    ''' True from an operator press until the first =. While it is False, = repeats the last
    ''' operation on whatever testo shows.
    ''' </summary>
    Dim primo As Boolean
    ''' <summary>
    ''' Starts False (the Boolean default), so angles are treated as degrees until the radians
    ''' option raises its event.
    ''' </summary>
    Dim radianti As Boolean
    ''' <summary>
    ''' One "expression = result" line per logged calculation, kept in press order until
    ''' SaveLogToolStripMenuItem_Click writes it out.
    ''' </summary>
    Dim registro As New List(Of String)
    ''' <summary>
    ''' Replaces the first comma in testo with a dot and writes the text back. Val only accepts a
    ''' dot as decimal separator, so "3,5" would otherwise read as 3.
    ''' </summary>
    Public Sub punto()
        stringa = testo.Text
        n = Len(stringa)
        ' Text of one character cannot hold a separator before a digit, so it is left as it is.
        If n > 1 Then
            cont = 1
            ' Positions 1 to n-1 are examined in turn. Example "3,5": n = 3; at cont = 2 tipo is
            ' ",", stringa2 is "3", and the new text is "3" & "." & Mid("3,5", 3, 1) = "3.5".
            Do
                stringa2 = Mid(stringa, 1, cont - 1)
                tipo = Mid(stringa, cont, 1)
                If tipo = "," Then
                    ' Mid(stringa, cont + 1, n - cont) is everything after the comma. Exit Do
                    ' stops the scan, so only the first comma is changed.
                    stringa = stringa2 & "." & Mid(stringa, cont + 1, n - cont)
                    testo.Text = stringa
                    Exit Do
                End If
                cont = cont + 1
            Loop Until cont = n
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not only this form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub
    ''' <summary>
    ''' Checks for a newer version and, if the user agrees, downloads a setup program and starts it.
    ''' The texts come from msgs(2) to msgs(5), so this method needs index_Load to have read the
    ''' language file first.
    ''' </summary>
    Public Sub aggiorna()
        ' Any failure in the downloads, the file access or the number conversion jumps to errore,
        ' so errors are shown in a box and never reach the caller.
        On Error GoTo errore
        My.Computer.Network.DownloadFile("http://www.calchome.example/simplex/version.pc", Application.StartupPath + "\version.pc")
        ' The file is downloaded next to the executable, read in full, then deleted by Kill, so no
        ' copy remains after a successful check.
        Dim fs As New System.IO.FileStream(Application.StartupPath + "\version.pc", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
        Dim sr As New System.IO.StreamReader(fs)
        Dim versione_online, versione As Integer, stringa, link As String
        stringa = sr.ReadToEnd
        sr.Close()
        Kill(Application.StartupPath + "\version.pc")
        ' The downloaded text is converted to a number and truncated by Int. Text that cannot be
        ' converted raises an error, which is handled at errore.
        versione_online = Int(stringa)
        ' Val reads only the leading numeric part of the version string, and the result is stored
        ' in an Integer, so the comparison is between two whole numbers.
        versione = Val(Application.ProductVersion)
        If versione_online > versione Then
            Dim risp = MsgBox(msgs(4), MsgBoxStyle.YesNo + MsgBoxStyle.Question)
            If risp = MsgBoxResult.Yes Then
                ' A second downloaded file holds the address of the setup program. It is read and
                ' deleted in the same way as the version file.
                My.Computer.Network.DownloadFile("http://www.calchome.example/simplex/link.pc", Application.StartupPath + "\link.pc")
                fs = New System.IO.FileStream(Application.StartupPath + "\link.pc", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
                sr = New System.IO.StreamReader(fs)
                link = sr.ReadToEnd
                sr.Close()
                Kill(Application.StartupPath + "\link.pc")
                MsgBox(msgs(3), MsgBoxStyle.Information, msgs(5))
                ' The setup program is saved to a fixed path on drive C and started maximized,
                ' then End stops this program.
                My.Computer.Network.DownloadFile(link, "C:\project_calculator_setup.exe")
                Shell("C:\project_calculator_setup.exe", AppWinStyle.MaximizedFocus)
                End
            End If
        Else
            ' msgs(2) is shown when the online number is not greater than the local one.
            MsgBox(msgs(2))
        End If
        ' Exit Sub keeps the normal path from falling into the error handler below.
        Exit Sub
errore:
        MsgBox(Err.Description, MsgBoxStyle.Critical, "Error")
    End Sub

    Private Sub VisitTheWebSiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitTheWebSiteToolStripMenuItem.Click
        navigazione.Show()
    End Sub

    ''' <summary>
    ''' Startup order: play the sound, read settings.ini, load the language texts, set the menu and
    ''' title texts, then optionally run aggiorna. aggiorna must come after the texts because it
    ''' shows msgs entries.
    ''' </summary>
    Private Sub index_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        shift = False
        testo.Focus()
        webads.Navigate("http://www.calchome.example/ads.html")
        Dim riproduci As New System.Media.SoundPlayer("start.wav")
        riproduci.Play()
        finale = True
        ' settings.ini and start.wav are relative paths, so they are looked up in the current
        ' working directory.
        Dim impostazioni As New System.IO.StreamReader("settings.ini")
        ' The first line of settings.ini is skipped.
        impostazioni.ReadLine()
        ' Characters 7 to 9 of the second line must be exactly "yes" to open navigazione at
        ' startup. Characters 8 to 10 of the third line must be "yes" to run the update check.
        Dim visit As Boolean = Mid(impostazioni.ReadLine, 7, 3) = "yes"
        Dim agg As Boolean = Mid(impostazioni.ReadLine, 8, 3) = "yes"
        impostazioni.Close()
        ' finale was set to True a few lines above, so this block runs on every load.
        If finale Then
            If visit Then navigazione.Show()
            MsgBox("This is the Alpha 2 version of the Simplex Calculator. Please report all the bugs that you recognise.")
        End If
        Dim ln As String
        ' The language is always read from langs\en.ln. Its first line gives, from the 7th
        ' character on, the name used in the window title.
        Dim testo0 As New System.IO.StreamReader("langs\en.ln")
        ln = testo0.ReadLine
        Dim lingua As String = Mid(ln, 7)
        Dim i As Integer
        i = 1
        ' i runs from 2 to 12, so 11 lines are read into msgs(2) to msgs(12), each keeping the
        ' text from its 11th character on.
        Do
            i = i + 1
            ln = testo0.ReadLine
            msgs(i) = Mid(ln, 11)
        Loop Until i = 12
        FileToolStripMenuItem.Text = msgs(6)
        ExitToolStripMenuItem.Text = msgs(7)
        ConstantsToolStripMenuItem.Text = msgs(8)
        Me.Text = lingua + " alpha 2 (v. " + Application.ProductVersion + ")"
        testo0.Close()
        If agg Then aggiorna()
        ' No first operand is pending at startup.
        primo = False
    End Sub

    Private Sub CheckLatestVersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckLatestVersionToolStripMenuItem.Click
        aggiorna()
    End Sub

    Private Sub PreferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreferencesToolStripMenuItem.Click
        opzioni.Show()

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()

    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        licenza.Show()
    End Sub

    Private Sub PiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PiToolStripMenuItem.Click
        ' Assigning a Double to Text converts it to a string with the current culture's decimal
        ' separator. punto later turns a comma back into a dot.
        testo.Text = Math.PI
    End Sub

    Private Sub VelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VelToolStripMenuItem.Click
        testo.Text = 299792458
    End Sub

    Private Sub AccelerazioneDiGravitàToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccelerazioneDiGravitàToolStripMenuItem.Click
        testo.Text = 9.80665
    End Sub

    Private Sub CostanteDiGravitazioneUniversaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CostanteDiGravitazioneUniversaleToolStripMenuItem.Click
        testo.Text = 0.0000000000667259
    End Sub

    Private Sub CostanteDiPlankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CostanteDiPlankToolStripMenuItem.Click
        ' Values this small are turned into text in exponent form, which IsNumeric and Val both
        ' accept.
        testo.Text = 0.000000000000000000000000000000000662606876
    End Sub

    Private Sub NumeroDiNeperoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumeroDiNeperoToolStripMenuItem.Click
        testo.Text = Math.E
    End Sub

    Private Sub CostanteDielettricaDelVuotoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CostanteDielettricaDelVuotoToolStripMenuItem.Click
        testo.Text = 0.000000000008854187816999999
    End Sub

    Private Sub CaricaDellelettroneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaricaDellelettroneToolStripMenuItem.Click
        testo.Text = 0.000000000000000000160217646263
    End Sub

    Private Sub MassaElettroneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MassaElettroneToolStripMenuItem.Click
        testo.Text = 0.00000000000000000000000000000091093818872

    End Sub

    Private Sub MassaProtoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MassaProtoneToolStripMenuItem.Click
        testo.Text = 0.0000000000000000000000000016726215813
    End Sub

    ''' <summary>
    ''' Starts an addition. The two checks at the top are shared by every operand button: empty text
    ''' shows msgs(10), and text that IsNumeric rejects shows msgs(11), both titled msgs(9), after
    ''' which the box is cleared and focused again.
    ''' </summary>
    Private Sub csomma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csomma.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        ' IsNumeric accepts the culture's separator, but Val does not, so punto runs before every
        ' Val in this form.
        punto()
        a = Val(testo.Text)
        ris.Text = a
        testo.Text = ""
        operazione = "+"
        testo.Focus()
        ' Marks the next = as the first one, so it reads b from testo instead of repeating the
        ' previous b.
        primo = True
        tempa = a
    End Sub

    ''' <summary>
    ''' Toggles shift and relabels the trigonometry and logarithm buttons to match. trigonometria
    ''' and clogaritmo read shift on every press.
    ''' </summary>
    Private Sub ccambia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccambia.Click
        If shift = False Then

            shift = True
            cseno.Text = "sin-1 x"
            ccoseno.Text = "cos-1 x"
            ctangente.Text = "tan-1 x"
            clogaritmo.Text = "ln x"
            testo.Focus()
        Else
            shift = False
            cseno.Text = "sin x"
            ccoseno.Text = "cos x"
            ctangente.Text = "tan x"
            clogaritmo.Text = "log x"
            testo.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Each digit button only appends its character. Malformed text, such as two points, is caught
    ''' when an operator or function button runs its IsNumeric check.
    ''' </summary>
    Private Sub ccinque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccinque.Click
        testo.Text = testo.Text + "5"
    End Sub

    Private Sub czero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles czero.Click
        testo.Text = testo.Text + "0"
    End Sub

    ''' <summary>
    ''' Appends a dot. punto does not need to act on it, because Val reads the dot directly.
    ''' </summary>
    Private Sub cpunto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cpunto.Click
        testo.Text = testo.Text + "."
    End Sub

    Private Sub cuno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuno.Click
        testo.Text = testo.Text + "1"
    End Sub

    Private Sub cdue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdue.Click
        testo.Text = testo.Text + "2"
    End Sub

    Private Sub ctre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctre.Click
        testo.Text = testo.Text + "3"
    End Sub

    Private Sub cquattro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cquattro.Click
        testo.Text = testo.Text + "4"
    End Sub

    Private Sub csei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csei.Click
        testo.Text = testo.Text + "6"
    End Sub

    Private Sub csette_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csette.Click
        testo.Text = testo.Text + "7"
    End Sub

    Private Sub cotto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cotto.Click
        testo.Text = testo.Text + "8"
    End Sub

    Private Sub cnove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnove.Click
        testo.Text = testo.Text + "9"
    End Sub

    ''' <summary>
    ''' Widens the form and its text boxes to fit the advanced panel gavanzati.
    ''' StandardControlsToolStripMenuItem_Click restores the narrow sizes.
    ''' </summary>
    Private Sub AdvancedControlsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvancedControlsToolStripMenuItem.Click
        Me.Width = 642
        gavanzati.Visible = True
        webads.Width = 638
        ris.Width = 609
        testo.Width = 609
    End Sub

    Private Sub StandardControlsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StandardControlsToolStripMenuItem.Click
        gavanzati.Visible = False
        webads.Width = 448
        ris.Width = 427
        Me.Width = 456
        testo.Width = 427
    End Sub

    ''' <summary>
    ''' Halves the value at once. Example: 7 gives the ris text "( 7 ) / 2 = ", testo 3.5, and the
    ''' log line "( 7 ) / 2 = 3.5".
    ''' </summary>
    Private Sub cmezzo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmezzo.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = "( " + CStr(a) + " ) / 2 = "
        testo.Text = a / 2
        ' The log line is ris followed by the result, so the expression has to be in ris before
        ' this call.
        registro.Add(ris.Text & testo.Text)
    End Sub

    Private Sub cterzi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cterzi.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = "( " + CStr(a) + " ) / 3 = "
        testo.Text = a / 3
        registro.Add(ris.Text & testo.Text)
    End Sub

    ''' <summary>
    ''' Starts a subtraction in the same way as csomma, storing "-" as the pending operation.
    ''' </summary>
    Private Sub cdifferenza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdifferenza.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = a
        testo.Text = ""
        operazione = "-"
        testo.Focus()
        primo = True
        tempa = a
    End Sub

    ''' <summary>
    ''' Completes the pending operation. On the first = after an operator, testo becomes b and a op
    ''' b is computed; on later presses the shown result takes a's place and the stored b is used
    ''' again.
    ''' </summary>
    Private Sub cuguale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuguale.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        ' With an empty operazione no case matches, but the current ris and testo are still
        ' appended to registro.
        Select Case operazione
            Case "+"
                ' Example: 2, +, 3, = leaves ris "2 + 3 = " and testo 5.
                If primo Then

                    primo = False
                    punto()
                    b = Val(testo.Text)
                    testo.Text = a + b
                    ris.Text = ris.Text & " + " & CStr(b) & " = "
                Else

                    ' Pressing = again then gives ris "5 + 3 = " and testo 8, and again "8 + 3 = "
                    ' and 11.
                    ris.Text = Val(testo.Text) & " + " & CStr(b) & " = "
                    testo.Text = Val(testo.Text) + b
                End If
            Case "x"
                If primo Then
                    primo = False
                    punto()
                    b = Val(testo.Text)
                    testo.Text = a * b
                    ris.Text = ris.Text & " x " & CStr(b) & " = "
                Else
                    ris.Text = Val(testo.Text) & " x " & CStr(b) & " = "
                    testo.Text = Val(testo.Text) * b
                End If
            Case ":"
                If primo Then
                    primo = False
                    punto()
                    b = Val(testo.Text)
                    ' Double division does not throw, so b = 0 gives Infinity, or NaN when a is
                    ' also 0.
                    testo.Text = a / b
                    ris.Text = ris.Text & " / " & CStr(b) & " = "
                Else
                    ris.Text = Val(testo.Text) & " / " & CStr(b) & " = "
                    testo.Text = Val(testo.Text) / b
                End If
            Case "-"
                If primo Then
                    primo = False
                    punto()
                    b = Val(testo.Text)
                    testo.Text = a - b
                    ris.Text = ris.Text & " - " & CStr(b) & " = "
                Else
                    ris.Text = Val(testo.Text) & " - " & CStr(b) & " = "
                    testo.Text = Val(testo.Text) - b
                End If
            ' mod and enne do not use primo, so every = reads b from testo afresh. Example: 7,
            ' mod, 2, = gives "( 7 mod 2 ) =" and 1. Mod on Doubles keeps a fractional remainder,
            ' so 7.5 mod 2 gives 1.5.
            Case "mod"
                b = Val(testo.Text)
                ris.Text = ris.Text + CStr(b) + " ) ="
                testo.Text = a Mod b
            Case "enne"
                b = Val(testo.Text)
                ris.Text = ris.Text + CStr(b) + " ) = "
                ' Only whole exponents are allowed. A fractional one shows msgs(12) and leaves
                ' before anything is logged, although ris has already been extended.
                If b <> Fix(b) Then
                    MsgBox(msgs(12), MsgBoxStyle.Exclamation, "Error")
                    Exit Sub
                Else
                    testo.Text = a ^ b
                End If
        End Select
        ' Every case that reaches this line logs one entry, including a repeated =.
        registro.Add(ris.Text & testo.Text)
    End Sub

   
    ''' <summary>
    ''' Writes each registro entry as its own line, replacing any existing file of that name.
    ''' Nothing is written when the dialog is cancelled.
    ''' </summary>
    Private Sub SaveLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveLogToolStripMenuItem.Click
        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            System.IO.File.WriteAllLines(SaveFileDialog.FileName, registro)
        End If
    End Sub

    ''' <summary>
    ''' Clears both boxes and both operands, but leaves operazione and primo as they were. A later =
    ''' can therefore repeat the old operation with b = 0.
    ''' </summary>
    Private Sub ccancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccancel.Click
        testo.Text = ""
        ris.Text = ""
        a = 0
        b = 0
        testo.Focus()
    End Sub

    ''' <summary>
    ''' Divides by 5 immediately, with the same checks and logging as cmezzo. Example: 12 gives "(
    ''' 12 ) / 5 = 2.4".
    ''' </summary>
    Private Sub cquinti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cquinti.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = "( " + CStr(a) + " ) / 5 = "
        testo.Text = a / 5
        registro.Add(ris.Text & testo.Text)
    End Sub

    ''' <summary>
    ''' Divides by 10 immediately and logs "( a ) / 10 = result".
    ''' </summary>
    Private Sub cdecimo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdecimo.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = "( " + CStr(a) + " ) / 10 = "
        testo.Text = a / 10
        registro.Add(ris.Text & testo.Text)
    End Sub

    ''' <summary>
    ''' Divides by 100 immediately and logs "( a ) / 100 = result".
    ''' </summary>
    Private Sub ccentesimo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccentesimo.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = "( " + CStr(a) + " ) / 100 = "
        testo.Text = a / 100
        registro.Add(ris.Text & testo.Text)
    End Sub

    ''' <summary>
    ''' Divides by 1000 immediately and logs "( a ) / 1000 = result".
    ''' </summary>
    Private Sub cmillesimo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmillesimo.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = "( " + CStr(a) + " ) / 1000 = "
        testo.Text = a / 1000
        registro.Add(ris.Text & testo.Text)
    End Sub

    ''' <summary>
    ''' Squares by a * a. Example: -3 gives "( -3 )²  = 9".
    ''' </summary>
    Private Sub cquadrato_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cquadrato.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = "( " + CStr(a) + " )²  = "
        testo.Text = a * a
        registro.Add(ris.Text & testo.Text)
    End Sub

    ''' <summary>
    ''' Cubes by a * a * a. Example: -2 gives -8.
    ''' </summary>
    Private Sub ccubo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccubo.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = "( " + CStr(a) + " )³  = "
        testo.Text = a * a * a
        registro.Add(ris.Text & testo.Text)
    End Sub

    ''' <summary>
    ''' Starts a remainder: a is stored, and ris gets "( a mod ", which the "mod" case of cuguale
    ''' completes.
    ''' </summary>
    Private Sub cresto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cresto.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = "( " + CStr(a) + " mod "
        operazione = "mod"
        testo.Text = ""
        testo.Focus()
    End Sub

    ''' <summary>
    ''' Degrees are selected: trigonometria converts its input and inverse results between degrees
    ''' and radians.
    ''' </summary>
    Private Sub rgradi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rgradi.CheckedChanged
        radianti = False
    End Sub

    ''' <summary>
    ''' Radians are selected: trigonometria passes values through unconverted.
    ''' </summary>
    Private Sub rradianti_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rradianti.CheckedChanged
        radianti = True
    End Sub

    ''' <summary>
    ''' Shows the base-10 logarithm, or the natural logarithm after SHIFT. Neither ris nor registro
    ''' is updated. 0 gives -Infinity and a negative value gives NaN.
    ''' </summary>
    Private Sub clogaritmo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clogaritmo.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        If shift = False Then
            testo.Text = Math.Log10(a)
        Else
            testo.Text = Math.Log(a)
        End If
    End Sub

    ''' <summary>
    ''' Starts a power: a is stored and ris gets "( a ^ ". The "enne" case of cuguale completes it
    ''' only for whole exponents.
    ''' </summary>
    Private Sub cxenne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cxenne.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        testo.Text = ""
        operazione = "enne"
        ris.Text = "( " + CStr(a) + " ^ "
        testo.Focus()
    End Sub

    ''' <summary>
    ''' Writes the prime factors of a whole number in increasing order, such as "2 x 2 x 3" for 12.
    ''' </summary>
    Private Sub cscomp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cscomp.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ' Only whole numbers of at least 2 are factored; any other value shows the message and
        ' stops here.
        If a < 2 Or a <> Fix(a) Then
            MsgBox("Attention. There is a mistake with a value.", MsgBoxStyle.Exclamation, msgs(9))
            Exit Sub
        End If
        ris.Text = "( " + CStr(a) + " ) = "
        stringa = ""
        n = a
        d = 2
        ' Each divisor is tried again until it no longer divides, and only then does d grow.
        ' Composite d values never divide, because their prime factors were removed first. Trace
        ' for 12: 2 gives n = 6, 2 gives n = 3, then d = 3 divides and n = 1.
        Do While n > 1
            If n Mod d = 0 Then
                If stringa <> "" Then stringa = stringa + " x "
                stringa = stringa + CStr(d)
                n = n / d
            Else
                d = d + 1
            End If
        Loop
        testo.Text = stringa
        registro.Add(ris.Text & testo.Text)
    End Sub

    ''' <summary>
    ''' Starts a multiplication, stored as "x", which cuguale matches.
    ''' </summary>
    Private Sub cmoltiplicazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmoltiplicazione.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = a
        testo.Text = ""
        operazione = "x"
        testo.Focus()
        primo = True
        tempa = a
    End Sub

    ''' <summary>
    ''' Starts a division, stored as ":", which cuguale matches.
    ''' </summary>
    Private Sub cdivisione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdivisione.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = a
        testo.Text = ""
        operazione = ":"
        testo.Focus()
        primo = True
        tempa = a
    End Sub

    Private Sub NumericalAnalysisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericalAnalysisToolStripMenuItem.Click
        analisi.Show()

    End Sub

    Private Sub LaboratoryOfTheFractionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaboratoryOfTheFractionsToolStripMenuItem.Click
        labo_fraz.Show()
    End Sub

    Private Sub CountDownToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountDownToolStripMenuItem.Click
        rovescia.Show()
    End Sub

    Private Sub CronosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CronosToolStripMenuItem.Click
        cronos.Show()
    End Sub

    ''' <summary>
    ''' Shows simple and closes this form.
    ''' </summary>
    Private Sub MinimalControlsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimalControlsToolStripMenuItem.Click
        simple.Show()
        Me.Close()
    End Sub

    Private Sub ReportABugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportABugToolStripMenuItem.Click
        ' Runs bug.bat from the program's folder in a minimized window.
        Shell(Application.StartupPath + "\bug.bat", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub AnglesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnglesToolStripMenuItem.Click
        angles.Show()

    End Sub

    Private Sub DivisionToolToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DivisionToolToolStripMenuItem.Click
        div2.Show()
    End Sub

    Private Sub EquationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EquationsToolStripMenuItem.Click
        equazioni.Show()
    End Sub

    Private Sub GraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphToolStripMenuItem.Click
        graph.Show()
    End Sub

    ''' <summary>
    ''' The function of sin x, cos x or tan x, or after SHIFT its inverse, in the ANGLES MODE chosen:
    ''' in degrees the input of the function and the result of the inverse are converted.
    ''' </summary>
    Private Function trigonometria(ByVal funzione As Func(Of Double, Double), ByVal inversa As Func(Of Double, Double), ByVal x As Double) As Double
        ' With shift set the inverse is applied to x as it is, and only its result is converted,
        ' from radians to degrees.
        If shift Then
            If radianti Then Return inversa(x)
            ' Example: inversa = Asin and x = 0.5 gives 0.5236 radians, and 0.5236 * 180 / π = 30
            ' degrees.
            Return inversa(x) * 180 / Math.PI
        End If
        ' Example: sin 30 in degrees: 30 * π / 180 = 0.5236, and Sin gives 0.5.
        If radianti = False Then x = x * Math.PI / 180
        Return funzione(x)
    End Function

    Private Sub cseno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cseno.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ' a is passed as it is, and trigonometria decides on unit conversion and on the inverse
        ' from shift and radianti. ris and registro are not updated.
        testo.Text = trigonometria(AddressOf Math.Sin, AddressOf Math.Asin, a)
    End Sub

    Private Sub ccoseno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccoseno.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ' After SHIFT, Acos of a value outside -1 to 1 returns NaN, which is shown as the result.
        ' The same holds for Asin.
        testo.Text = trigonometria(AddressOf Math.Cos, AddressOf Math.Acos, a)
    End Sub

    Private Sub ctangente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctangente.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ' After SHIFT, Atan accepts any value, and its result lies strictly between -90 and 90 in
        ' degree mode.
        testo.Text = trigonometria(AddressOf Math.Tan, AddressOf Math.Atan, a)
    End Sub

    Private Sub cradice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cradice.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = "√( " + CStr(a) + " ) = "
        ' Math.Sqrt of a negative value returns NaN, which is shown and logged like any result.
        testo.Text = Math.Sqrt(a)
        registro.Add(ris.Text & testo.Text)
    End Sub

    Private Sub cradcubica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cradcubica.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = "∛( " + CStr(a) + " ) = "
        ' The sign is taken out because a negative base raised to 1 / 3 gives NaN. Example: -8
        ' gives -1 * 8 ^ (1 / 3) = -2.
        testo.Text = Math.Sign(a) * Math.Abs(a) ^ (1 / 3)
        registro.Add(ris.Text & testo.Text)
    End Sub

    Private Sub cinverso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cinverso.Click
        If testo.Text = "" Then
            MsgBox(msgs(10), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        If Not IsNumeric(testo.Text) Then
            MsgBox(msgs(11), MsgBoxStyle.Exclamation, msgs(9))
            testo.Text = ""
            testo.Focus()
            Exit Sub
        End If
        punto()
        a = Val(testo.Text)
        ris.Text = "1 / ( " + CStr(a) + " ) = "
        ' 0 gives Infinity, because Double division does not throw.
        testo.Text = 1 / a
        registro.Add(ris.Text & testo.Text)
    End Sub

    ''' <summary>
    ''' Opens the same analisi form as NumericalAnalysisToolStripMenuItem_Click.
    ''' </summary>
    Private Sub canalisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canalisi.Click
        analisi.Show()
    End Sub

    ''' <summary>
    ''' Opens the same div2 form as DivisionToolToolStripMenuItem_Click.
    ''' </summary>
    Private Sub cdiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdiv.Click
        div2.Show()
    End Sub
End Class
