''' <summary>Preferences, About, the two Time windows and the minimal calculator.</summary>
Public Class TestFinestre

    ''' <summary>Runs the action with the given settings.ini, then puts the shipped one back.</summary>
    Friend Shared Sub ConImpostazioni(ByVal righe As String(), ByVal azione As Action)
        ' The file is read whole before being overwritten, so the Finally block restores it
        ' exactly even when the action or an assertion throws.
        Dim originale = IO.File.ReadAllText("settings.ini")
        Try
            IO.File.WriteAllLines("settings.ini", righe)
            azione()
        Finally
            IO.File.WriteAllText("settings.ini", originale)
        End Try
    End Sub

    <Fact>
    Sub Preferenze_LeggeImpostazioniNellaLinguaEAnnulla()
        ' Italian is chosen with auto visit off and auto update on. The window is expected to show
        ' Italian captions, language index 3 and checkboxes that match these lines.
        Esegui(Sub() ConImpostazioni({"lan=it", "visit=no", "update=yes", "setmainwincal=no"},
            Sub()
                ApriIndex().PreferencesToolStripMenuItem.PerformClick()
                ' Finestre.opzioni is the default instance that the menu item showed, so the
                ' assertions read the same form the program opened.
                Dim o = Finestre.opzioni
                Assert.Equal({"Impostazioni", "Seleziona la tua lingua"}, {o.Text, o.llingua.Text})
                Assert.Equal(3, o.cselingua.SelectedIndex)
                Assert.Equal({False, True, False}, {o.cautovisita.Checked, o.cautoaggiorna.Checked, o.ccalcolatriceprinc.Checked})
                ' Cancel must dispose the window and leave settings.ini as written above, its
                ' first line still lan=it.
                o.cannulla.PerformClick()
                Assert.True(o.IsDisposed)
                Assert.Equal("lan=it", IO.File.ReadAllLines("settings.ini")(0))
            End Sub))
    End Sub

    <Fact>
    Sub About_TitoloNellaLinguaDelleImpostazioni()
        Esegui(Sub() ConImpostazioni({"lan=fr", "visit=yes", "update=no", "setmainwincal=no"},
            Sub()
                ApriIndex().AboutToolStripMenuItem.PerformClick()
                ' With lan=fr the About title and close button are expected in French.
                Assert.Equal({"Informations", "Fermer"}, {Finestre.About.Text, Finestre.About.cesci.Text})
            End Sub))
    End Sub

    <Fact>
    Sub Cronos_AvviaRiportaFermaEAzzera()
        Esegui(Sub()
                   ApriIndex().CronosToolStripMenuItem.PerformClick()
                   Dim c = Finestre.cronos
                   ' The fields start one hundredth short of an hour. The test waits for the
                   ' hundredths to move and checks that the hours are still 0. It then waits for
                   ' the hours to reach 1, and after Stop it expects minutes and seconds at 0.
                   c.tore.Text = "0"
                   c.tminuti.Text = "59"
                   c.tsecondi.Text = "59"
                   c.tcent.Text = "59"
                   c.cstart.PerformClick()
                   Attendi(Function() c.tcent.Text <> "59")
                   Assert.Equal("0", c.tore.Text)
                   Attendi(Function() c.tore.Text = "1")
                   c.cstop.PerformClick()
                   Assert.Equal({"0", "0"}, {c.tminuti.Text, c.tsecondi.Text})
                   ' After Stop the hundredths must not change across 100 ms of pumped messages,
                   ' which shows that the timer no longer ticks. Start must be enabled again.
                   Dim fermo = c.tcent.Text
                   Threading.Thread.Sleep(100)
                   Application.DoEvents()
                   Assert.Equal(fermo, c.tcent.Text)
                   Assert.True(c.cstart.Enabled)
                   c.creset.PerformClick()
                   Assert.Equal({"0", "0", "0", "0"}, {c.tore.Text, c.tminuti.Text, c.tsecondi.Text, c.tcent.Text})
               End Sub)
    End Sub

    <Fact>
    Sub Cronos_CasellaVuotaNonNumeroEFuoriIntervallo()
        Esegui(Sub()
                   ApriIndex().CronosToolStripMenuItem.PerformClick()
                   Dim c = Finestre.cronos
                   ' Three Start presses are each expected to fail in turn. The first uses the
                   ' boxes as the window opens, giving the empty message. The second uses
                   ' non-numeric hours, and the third uses 100 hundredths, which is out of range.
                   ' The messages must come in that order, and the timer must stay off.
                   c.cstart.PerformClick()
                   c.tore.Text = "a"
                   c.tminuti.Text = "0"
                   c.tsecondi.Text = "0"
                   c.tcent.Text = "0"
                   c.cstart.PerformClick()
                   c.tore.Text = "0"
                   c.tcent.Text = "100"
                   c.cstart.PerformClick()
                   Assert.Equal({VUOTO, NON_NUMERO, ERRORE}, Messaggi)
                   Assert.False(c.Timer1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub ContoAllaRovescia_ArrivaAZeroEAzzera()
        Esegui(Sub()
                   ApriIndex().CountDownToolStripMenuItem.PerformClick()
                   Dim r = Finestre.rovescia
                   ' One second and five hundredths make 105 hundredths, which the test expects as
                   ' the progress bar's maximum.
                   r.tore.Text = "0"
                   r.tminuti.Text = "0"
                   r.tsecondi.Text = "1"
                   r.tcent.Text = "5"
                   r.cstart.PerformClick()
                   Assert.Equal(105, r.ProgressBar1.Maximum)
                   Attendi(Function() r.tsecondi.Text = "0")
                   ' Reset pressed while counting is expected to leave the bar at 105 and let the
                   ' count reach its completion message. The fields then read 0 with a yellow
                   ' hours box.
                   r.creset.PerformClick()
                   Assert.Equal(105, r.ProgressBar1.Value)
                   Attendi(Function() Messaggi.Count > 0)
                   Assert.Equal({"Count down completed."}, Messaggi)
                   Assert.Equal({"0", "0", "0", "0"}, {r.tore.Text, r.tminuti.Text, r.tsecondi.Text, r.tcent.Text})
                   Assert.Equal(0, r.ProgressBar1.Value)
                   Assert.Equal(Color.Yellow, r.tore.BackColor)
                   ' A Reset after the end must bring back the values typed before Start.
                   r.creset.PerformClick()
                   Assert.Equal({"0", "0", "1", "5"}, {r.tore.Text, r.tminuti.Text, r.tsecondi.Text, r.tcent.Text})
               End Sub)
    End Sub

    <Fact>
    Sub ContoAllaRovescia_FermaECasellaFuoriIntervallo()
        Esegui(Sub()
                   ApriIndex().CountDownToolStripMenuItem.PerformClick()
                   Dim r = Finestre.rovescia
                   ' This follows the stopwatch's failure pattern: empty boxes first, then
                   ' non-numeric minutes, then 61 minutes, which is out of range.
                   r.cstart.PerformClick()
                   r.tore.Text = "0"
                   r.tminuti.Text = "x"
                   r.tsecondi.Text = "0"
                   r.tcent.Text = "0"
                   r.cstart.PerformClick()
                   r.tminuti.Text = "61"
                   r.cstart.PerformClick()
                   Assert.Equal({VUOTO, NON_NUMERO, ERRORE}, Messaggi)
                   ' With 1 minute the test waits for the seconds to read 60. It then checks that
                   ' Stop freezes the bar value across 100 ms and re-enables Start.
                   r.tminuti.Text = "1"
                   r.cstart.PerformClick()
                   Attendi(Function() r.tsecondi.Text = "60")
                   r.cstop.PerformClick()
                   Dim fermo = r.ProgressBar1.Value
                   Threading.Thread.Sleep(100)
                   Application.DoEvents()
                   Assert.Equal(fermo, r.ProgressBar1.Value)
                   Assert.True(r.cstart.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub Semplice_OperazioniFunzioniETasti()
        Esegui(Sub()
                   ApriIndex().MinimalControlsToolStripMenuItem.PerformClick()
                   Dim s = Finestre.simple
                   ' Each pair holds an operation button and the expected result of 6 with 3, the
                   ' second operand being typed before equals.
                   Dim casi = {(s.csomma, "9"), (s.cdifferenza, "3"), (s.cper, "18"), (s.cdivisione, "2")}
                   For Each caso In casi
                       s.tuno.Text = "6"
                       caso.Item1.PerformClick()
                       s.tuno.Text = "3"
                       s.cuguale.PerformClick()
                       Assert.Equal(caso.Item2, s.tuno.Text)
                   Next
                   ' "2,5" with a comma is expected to be read as 2.5. Dividing by 10, 100 and
                   ' 1000, squaring and the square root must give the listed strings.
                   Dim funzioni = {(s.cdieci, "0.25"), (s.ccento, "0.025"), (s.cmille, "0.0025"), (s.cquadrato, "6.25"), (s.crad, "1.58113883008419")}
                   For Each funzione In funzioni
                       s.tuno.Text = "2,5"
                       funzione.Item1.PerformClick()
                       Assert.Equal(funzione.Item2, s.tuno.Text)
                   Next
                   ' OnKeyPress is protected, so reflection raises KeyPress on the text box as a
                   ' real key would. The pairs expect x and * to act alike, and :, / and \
                   ' likewise.
                   Dim tasto = Sub(c As Char)
                                   Dim evento As New KeyPressEventArgs(c)
                                   GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(s.tuno, {evento})
                               End Sub
                   For Each caso In {("+"c, "9"), ("-"c, "3"), ("x"c, "18"), ("*"c, "18"), (":"c, "2"), ("/"c, "2"), ("\"c, "2")}
                       s.tuno.Text = "6"
                       tasto(caso.Item1)
                       s.tuno.Text = "3"
                       tasto("="c)
                       Assert.Equal(caso.Item2, s.tuno.Text)
                   Next
                   ' A minus typed into an empty box is expected to raise no message.
                   s.tuno.Text = ""
                   tasto("-"c)
                   Assert.Empty(Messaggi)
               End Sub)
    End Sub

    <Fact>
    Sub Semplice_CasellaVuotaONonValida()
        Esegui(Sub()
                   ApriIndex().MinimalControlsToolStripMenuItem.PerformClick()
                   Dim s = Finestre.simple
                   ' Addition with an empty box must give message 10 from the language file.
                   ' Square root of "abc" must give the fixed invalid-value text.
                   s.csomma.PerformClick()
                   s.tuno.Text = "abc"
                   s.crad.PerformClick()
                   Assert.Equal({Messaggio(10), "The value in the text case is not valid. Please insert an valid value."}, Messaggi)
               End Sub)
    End Sub
End Class
