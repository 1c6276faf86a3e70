''' <summary>
''' Drives the main calculator window through its buttons, menus and text box. Each test runs inside
''' Esegui, so it starts with an empty message list and every window is closed afterwards. Most
''' tests open the window with ApriIndex, which drops its startup notice. Results are checked by
''' joining the expression line ris with the text box testo. Some tests also check the child windows
''' reached from the window, and one drives the Save dialog once with a file name and once with
''' Cancel.
''' </summary>
Public Class TestIndex

    Private Shared Sub Premi(ByVal pulsanti As Control())
        ' Each entry is cast to Button as the loop reads it. Clicks follow array order, which
        ' fixes the order of the digits in the text.
        For Each p As Button In pulsanti
            p.PerformClick()
        Next
    End Sub

    <Fact>
    Sub Avvio_TitoloMenuAvvisoESitoWeb()
        Esegui(Sub()
                   ' index is shown directly rather than through ApriIndex, so the alpha notice
                   ' stays in Messaggi and can be asserted. The title must match with any number
                   ' as its version, and the web window must be open.
                   Dim i = Finestre.index
                   i.Show()
                   Assert.Matches("^Simplex Calculator alpha 2 \(v\. \d+\)$", i.Text)
                   Assert.Equal({"File", "Exit", "Constants"}, {i.FileToolStripMenuItem.Text, i.ExitToolStripMenuItem.Text, i.ConstantsToolStripMenuItem.Text})
                   Assert.Equal({"This is the Alpha 2 version of the Simplex Calculator. Please report all the bugs that you recognise."}, Messaggi)
                   Assert.True(Finestre.navigazione.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub Cifre_SiAggiungonoAlTesto()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   Premi({i.cuno, i.cdue, i.ctre, i.cquattro, i.ccinque, i.csei, i.csette, i.cotto, i.cnove, i.czero, i.cpunto})
                   Assert.Equal("1234567890.", i.testo.Text)
               End Sub)
    End Sub

    <Fact>
    Sub QuattroOperazioni_UgualeRipetutoEVirgola()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   ' Equals shows "12 + 3 = 15". Pressing it again is expected to repeat the last
                   ' operation on the result, giving 15 + 3 = 18.
                   i.testo.Text = "12"
                   i.csomma.PerformClick()
                   i.testo.Text = "3"
                   i.cuguale.PerformClick()
                   Assert.Equal("12 + 3 = 15", i.ris.Text & i.testo.Text)
                   i.cuguale.PerformClick()
                   Assert.Equal("15 + 3 = 18", i.ris.Text & i.testo.Text)
                   ' The comma in "3,5" is expected to be read as 3.5, so times 2 is 7. Later
                   ' results chain on the box: 7 - 10 is -3, and -3 / 2 is -1.5.
                   i.testo.Text = "3,5"
                   i.cmoltiplicazione.PerformClick()
                   i.testo.Text = "2"
                   i.cuguale.PerformClick()
                   Assert.Equal("7", i.testo.Text)
                   i.cdifferenza.PerformClick()
                   i.testo.Text = "10"
                   i.cuguale.PerformClick()
                   Assert.Equal("-3", i.testo.Text)
                   i.cdivisione.PerformClick()
                   i.testo.Text = "2"
                   i.cuguale.PerformClick()
                   Assert.Equal("-1.5", i.testo.Text)
                   Assert.Empty(Messaggi)
               End Sub)
    End Sub

    <Fact>
    Sub CasellaVuotaONonNumero_Messaggi10e11()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   ' Plus with an empty box must give message 10. Equals with "abc" must give
                   ' message 11 and leave the box empty.
                   i.csomma.PerformClick()
                   i.testo.Text = "abc"
                   i.cuguale.PerformClick()
                   Assert.Equal({Messaggio(10), Messaggio(11)}, Messaggi)
                   Assert.Equal("", i.testo.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Frazioni_PotenzeELineaSopra()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   ' Each fraction or power button works on 9 alone, with the expected
                   ' ris-plus-testo string beside it. The squared and cubed ones have two spaces
                   ' before the equals sign.
                   Dim casi = {(i.cmezzo, "( 9 ) / 2 = 4.5"), (i.cterzi, "( 9 ) / 3 = 3"), (i.cquinti, "( 9 ) / 5 = 1.8"),
                               (i.cdecimo, "( 9 ) / 10 = 0.9"), (i.ccentesimo, "( 9 ) / 100 = 0.09"), (i.cmillesimo, "( 9 ) / 1000 = 0.009"),
                               (i.cquadrato, "( 9 )²  = 81"), (i.ccubo, "( 9 )³  = 729")}
                   For Each caso In casi
                       i.testo.Text = "9"
                       caso.Item1.PerformClick()
                       Assert.Equal(caso.Item2, i.ris.Text & i.testo.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub ModuloEPotenza_EsponenteNonInteroMessaggio12()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   ' 17 mod 5 gives 2, and its expected text has no space after the equals sign,
                   ' unlike 2 ^ 10 = 1024. An exponent of 1.5 must give message 12.
                   i.testo.Text = "17"
                   i.cresto.PerformClick()
                   i.testo.Text = "5"
                   i.cuguale.PerformClick()
                   Assert.Equal("( 17 mod 5 ) =2", i.ris.Text & i.testo.Text)
                   i.testo.Text = "2"
                   i.cxenne.PerformClick()
                   i.testo.Text = "10"
                   i.cuguale.PerformClick()
                   Assert.Equal("( 2 ^ 10 ) = 1024", i.ris.Text & i.testo.Text)
                   i.testo.Text = "2"
                   i.cxenne.PerformClick()
                   i.testo.Text = "1.5"
                   i.cuguale.PerformClick()
                   Assert.Equal({Messaggio(12)}, Messaggi)
               End Sub)
    End Sub

    <Fact>
    Sub LogaritmiEShift_ScambiaDidascalie()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   ' The log of 1000 is 3. Shift swaps the captions to the inverse functions and
                   ' ln, so the same button gives 1 for e. A second Shift restores the captions.
                   i.testo.Text = "1000"
                   i.clogaritmo.PerformClick()
                   Assert.Equal("3", i.testo.Text)
                   i.ccambia.PerformClick()
                   Assert.Equal({"sin-1 x", "cos-1 x", "tan-1 x", "ln x"}, {i.cseno.Text, i.ccoseno.Text, i.ctangente.Text, i.clogaritmo.Text})
                   i.testo.Text = CStr(Math.E)
                   i.clogaritmo.PerformClick()
                   Assert.Equal("1", i.testo.Text)
                   i.ccambia.PerformClick()
                   Assert.Equal({"sin x", "cos x", "tan x", "log x"}, {i.cseno.Text, i.ccoseno.Text, i.ctangente.Text, i.clogaritmo.Text})
               End Sub)
    End Sub

    <Fact>
    Sub Cancella_SvuotaCasellaELinea()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   i.testo.Text = "4"
                   i.cquadrato.PerformClick()
                   i.ccancel.PerformClick()
                   Assert.Equal({"", ""}, {i.testo.Text, i.ris.Text})
               End Sub)
    End Sub

    <Fact>
    Sub Costanti_DieciValoriNellaCasella()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   Dim valori As New List(Of String)
                   ' Each item of the Constants menu writes its value into the box. All ten values
                   ' must differ, and the first four in menu order are pi, e, 299792458 and
                   ' 9.80665.
                   For Each voce As ToolStripMenuItem In i.ConstantsToolStripMenuItem.DropDownItems
                       voce.PerformClick()
                       valori.Add(i.testo.Text)
                   Next
                   Assert.Equal(10, valori.Distinct().Count())
                   Assert.Equal({CStr(Math.PI), CStr(Math.E), "299792458", "9.80665"}, valori.Take(4))
               End Sub)
    End Sub

    <Fact>
    Sub ControlliStandardEAvanzati_LarghezzaEGruppo()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   ' Advanced shows the extra group and widens the window to 642. Standard hides
                   ' the group and returns to 456.
                   i.AdvancedControlsToolStripMenuItem.PerformClick()
                   Assert.True(i.gavanzati.Visible)
                   Assert.Equal(642, i.Width)
                   i.StandardControlsToolStripMenuItem.PerformClick()
                   Assert.False(i.gavanzati.Visible)
                   Assert.Equal(456, i.Width)
               End Sub)
    End Sub

    <Fact>
    Sub ControlliMinimi_ApreSimpleEPoiTorna()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   ' Minimal controls must dispose index and show simple. Going back from simple
                   ' must make index visible and leave no simple form open.
                   i.MinimalControlsToolStripMenuItem.PerformClick()
                   Assert.True(Finestre.simple.Visible)
                   Assert.True(i.IsDisposed)
                   Finestre.simple.AdvancedCalculatorToolStripMenuItem.PerformClick()
                   Assert.True(Finestre.index.Visible)
                   Assert.False(Application.OpenForms.OfType(Of simple).Any())
               End Sub)
    End Sub

    <Fact>
    Sub SinCosTan_GradiRadiantiEInverse()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   ' The mode is degrees by default, so sin 30, cos 60 and tan 45 give 0.5, 0.5
                   ' and 1, and after Shift the inverses give the angles back.
                   i.testo.Text = "30"
                   i.cseno.PerformClick()
                   Assert.Equal("0.5", i.testo.Text)
                   i.testo.Text = "60"
                   i.ccoseno.PerformClick()
                   Assert.Equal("0.5", i.testo.Text)
                   i.testo.Text = "45"
                   i.ctangente.PerformClick()
                   Assert.Equal("1", i.testo.Text)
                   i.ccambia.PerformClick()
                   i.testo.Text = "0.5"
                   i.cseno.PerformClick()
                   Assert.Equal("30", i.testo.Text)
                   i.testo.Text = "0.5"
                   i.ccoseno.PerformClick()
                   Assert.Equal("60", i.testo.Text)
                   i.testo.Text = "1"
                   i.ctangente.PerformClick()
                   Assert.Equal("45", i.testo.Text)
                   ' With radians checked, the inverse sine of 1 gives Asin(1). After Shift, the
                   ' sine of that value gives 1 again.
                   i.rradianti.Checked = True
                   i.testo.Text = "1"
                   i.cseno.PerformClick()
                   Assert.Equal(CStr(Math.Asin(1)), i.testo.Text)
                   i.ccambia.PerformClick()
                   i.cseno.PerformClick()
                   Assert.Equal("1", i.testo.Text)
               End Sub)
    End Sub

    <Fact>
    Sub RadiciEInverso_ConLineaSopra()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   ' Square root, cube root of a negative number and reciprocal each write the
                   ' expression into ris. Sine with an empty box gives message 10.
                   i.testo.Text = "9"
                   i.cradice.PerformClick()
                   Assert.Equal("√( 9 ) = 3", i.ris.Text & i.testo.Text)
                   i.testo.Text = "-8"
                   i.cradcubica.PerformClick()
                   Assert.Equal("∛( -8 ) = -2", i.ris.Text & i.testo.Text)
                   i.testo.Text = "4"
                   i.cinverso.PerformClick()
                   Assert.Equal("1 / ( 4 ) = 0.25", i.ris.Text & i.testo.Text)
                   i.testo.Text = ""
                   i.cseno.PerformClick()
                   Assert.Equal({Messaggio(10)}, Messaggi)
               End Sub)
    End Sub

    <Fact>
    Sub Avanzati_ScompPrimeEDiv()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   i.AdvancedControlsToolStripMenuItem.PerformClick()
                   ' 12 factors as 2 x 2 x 3. The number 1 must give the generic error message.
                   ' The analysis and division buttons must open analisi and div2.
                   i.testo.Text = "12"
                   i.cscomp.PerformClick()
                   Assert.Equal("( 12 ) = 2 x 2 x 3", i.ris.Text & i.testo.Text)
                   i.testo.Text = "1"
                   i.cscomp.PerformClick()
                   Assert.Equal({ERRORE}, Messaggi)
                   i.canalisi.PerformClick()
                   Assert.True(Finestre.analisi.Visible)
                   i.cdiv.PerformClick()
                   Assert.True(Finestre.div2.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub PercentualeMemorieEFrecce_RestanoComeSono()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   i.AdvancedControlsToolStripMenuItem.PerformClick()
                   ' Percent and the two memory buttons are expected to leave the 5 and the empty
                   ' ris unchanged, with both arrow buttons disabled.
                   i.testo.Text = "5"
                   Premi({i.cpercentuale, i.cemme, i.cm2})
                   Assert.Equal({"5", ""}, {i.testo.Text, i.ris.Text})
                   Assert.False(i.cavanti.Enabled Or i.cdietro.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub SalvaRegistro_UnCalcoloPerRigaEAnnulla()
        ' A new GUID name in the temp folder keeps runs apart. The file is read after Esegui
        ' returns, by which point every window has been closed.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Esegui(Sub()
                   Dim i = ApriIndex()
                   i.testo.Text = "2"
                   i.csomma.PerformClick()
                   i.testo.Text = "3"
                   i.cuguale.PerformClick()
                   i.testo.Text = "16"
                   i.cradice.PerformClick()
                   ' FileDaSalvare makes the helper's timer type this name into the Save dialog.
                   ' Setting it to Nothing cancels the next save, so the squaring of 4 never
                   ' reaches the file. Only the two earlier calculations are expected, one per
                   ' line.
                   FileDaSalvare = file
                   i.SaveLogToolStripMenuItem.PerformClick()
                   i.testo.Text = "4"
                   i.cquadrato.PerformClick()
                   FileDaSalvare = Nothing
                   i.SaveLogToolStripMenuItem.PerformClick()
               End Sub)
        Assert.Equal({"2 + 3 = 5", "√( 16 ) = 4"}, IO.File.ReadAllLines(file))
        IO.File.Delete(file)
    End Sub
End Class
