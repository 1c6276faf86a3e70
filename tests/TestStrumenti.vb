''' <summary>The six windows of the Tools menu, each opened from index as the program opens it.</summary>
Public Class TestStrumenti

    <Fact>
    Sub AnalisiNumerica_PrimoEDivisori()
        ' The number is set and the button clicked before the labels are read, so both labels hold
        ' that click's result; 12 after 13 checks that the labels are rewritten.
        Esegui(Sub()
                   ApriIndex().NumericalAnalysisToolStripMenuItem.PerformClick()
                   Dim f = Finestre.analisi
                   f.tnumero.Text = "13"
                   f.canalizza.PerformClick()
                   ' The expected divisor text ends with a space after the last divisor, and the
                   ' label is compared exactly, so that trailing space is required.
                   Assert.Equal({"13 is a prime number.", "Divisors: 1 13 "}, {f.lprimo.Text, f.ldivisori.Text})
                   f.tnumero.Text = "12"
                   f.canalizza.PerformClick()
                   Assert.Equal({"12 is not a prime number.", "Divisors: 1 2 3 4 6 12 "}, {f.lprimo.Text, f.ldivisori.Text})
               End Sub)
    End Sub

    <Fact>
    Sub AnalisiNumerica_VuotoNonNumeroZeroNegativoEFrazione()
        Esegui(Sub()
                   ApriIndex().NumericalAnalysisToolStripMenuItem.PerformClick()
                   Dim f = Finestre.analisi
                   ' All five inputs are clicked with no check between them, so the single
                   ' assertion below needs exactly one message per click, in this order.
                   For Each valore In {"", "a", "0", "-4", "2.5"}
                       f.tnumero.Text = valore
                       f.canalizza.PerformClick()
                   Next
                   ' Zero, negative and fractional input each expect ERRORE, while empty and
                   ' non-numeric input expect their own messages.
                   Assert.Equal({VUOTO, NON_NUMERO, ERRORE, ERRORE, ERRORE}, Messaggi)
               End Sub)
    End Sub

    <Fact>
    Sub LaboratorioFrazioni_QuattroOperazioniRidotte()
        Esegui(Sub()
                   ApriIndex().LaboratoryOfTheFractionsToolStripMenuItem.PerformClick()
                   Dim f = Finestre.labo_fraz
                   f.tnum1.Text = "1"
                   f.tden1.Text = "2"
                   f.tnum2.Text = "3"
                   f.tden2.Text = "-4"
                   ' Worked: 1/2 + 3/(-4) = 2/4 - 3/4 = -1/4; 1/2 - 3/(-4) = 5/4; 1/2 × 3/(-4) =
                   ' -3/8; (1/2) ÷ (3/(-4)) = -4/6 = -2/3, so results are reduced with the sign on
                   ' the numerator; -2/3 has no finite decimal, so it is compared with CStr's own
                   ' formatting.
                   Dim casi = {(f.csomma, "-1 / 4", "-0.25"), (f.cdifferenza, "5 / 4", "1.25"), (f.cper, "-3 / 8", "-0.375"), (f.cdivisione, "-2 / 3", CStr(-2 / 3))}
                   For Each caso In casi
                       ' The four fields are filled once, so every button works on the same two
                       ' fractions.
                       caso.Item1.PerformClick()
                       Assert.Equal({caso.Item2, caso.Item3}, {f.lrisultato.Text, f.ldecimale.Text})
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub LaboratorioFrazioni_DenominatoreZeroDivisionePerZeroEVuoto()
        Esegui(Sub()
                   ApriIndex().LaboratoryOfTheFractionsToolStripMenuItem.PerformClick()
                   Dim f = Finestre.labo_fraz
                   ' Clicked before any field is filled, which gives the first message, VUOTO.
                   f.csomma.PerformClick()
                   f.tnum1.Text = "1"
                   f.tden1.Text = "0"
                   f.tnum2.Text = "1"
                   f.tden2.Text = "3"
                   f.csomma.PerformClick()
                   f.tden1.Text = "2"
                   f.tnum2.Text = "0"
                   ' The second fraction is now 0/3, so dividing by it is expected to give ERRORE,
                   ' as the zero denominator above did.
                   f.cdivisione.PerformClick()
                   f.tnum2.Text = "1.5"
                   ' A fractional numerator expects ERRORE, while "b" below expects NON_NUMERO.
                   f.cper.PerformClick()
                   f.tnum2.Text = "b"
                   f.cper.PerformClick()
                   Assert.Equal({VUOTO, ERRORE, ERRORE, ERRORE, NON_NUMERO}, Messaggi)
               End Sub)
    End Sub

    <Fact>
    Sub Angoli_GradiERadianti()
        Esegui(Sub()
                   ApriIndex().AnglesToolStripMenuItem.PerformClick()
                   Dim f = Finestre.angles
                   f.tgradi.Text = "180"
                   f.cgradirad.PerformClick()
                   ' 180 degrees must give exactly CStr(Math.PI); the truncated pi typed next must
                   ' still give exactly "180", so the shown degrees can't carry the leftover
                   ' difference.
                   Assert.Equal(CStr(Math.PI), f.tradianti.Text)
                   f.tradianti.Text = "3.14159265358979"
                   f.cradgradi.PerformClick()
                   Assert.Equal("180", f.tgradi.Text)
                   f.tgradi.Text = ""
                   f.cgradirad.PerformClick()
                   ' The list holds only VUOTO, so the two successful conversions above must add
                   ' no message.
                   Assert.Equal({VUOTO}, Messaggi)
               End Sub)
    End Sub

    <Fact>
    Sub Divisione_QuozienteRestoEDivisoreZero()
        Esegui(Sub()
                   ApriIndex().DivisionToolToolStripMenuItem.PerformClick()
                   Dim f = Finestre.div2
                   f.tdividendo.Text = "17"
                   f.tdivisore.Text = "5"
                   f.cdividi.PerformClick()
                   ' 17 = 3 × 5 + 2.
                   Assert.Equal({"Quotient: 3", "Remainder: 2"}, {f.lquoziente.Text, f.lresto.Text})
                   f.tdivisore.Text = "0"
                   f.cdividi.PerformClick()
                   f.tdivisore.Text = ""
                   f.cdividi.PerformClick()
                   ' A zero divisor expects ERRORE and an empty one VUOTO; the labels aren't
                   ' checked after these clicks.
                   Assert.Equal({ERRORE, VUOTO}, Messaggi)
               End Sub)
    End Sub

    <Fact>
    Sub Equazioni_SecondoEPrimoGrado()
        Esegui(Sub()
                   ApriIndex().EquationsToolStripMenuItem.PerformClick()
                   Dim f = Finestre.equazioni
                   ' Discriminants: 25 - 24 = 1 gives 2 and 3, smaller first with three spaces
                   ' between; 4 - 4 = 0 gives the single root -1; 4 - 20 = -16 gives no real
                   ' roots. With a = 0: 2x - 4 = 0 gives 2, 5 = 0 is impossible, 0 = 0 is
                   ' indeterminate.
                   Dim casi = {({"1", "-5", "6"}, "x1 = 2   x2 = 3"), ({"1", "2", "1"}, "x = -1"), ({"1", "2", "5"}, "There are no real solutions."),
                               ({"0", "2", "-4"}, "x = 2"), ({"0", "0", "5"}, "The equation is impossible."), ({"0", "0", "0"}, "The equation is indeterminate.")}
                   For Each caso In casi
                       f.ta.Text = caso.Item1(0)
                       f.tb.Text = caso.Item1(1)
                       f.tc.Text = caso.Item1(2)
                       f.crisolvi.PerformClick()
                       Assert.Equal(caso.Item2, f.lrisultato.Text)
                   Next
                   ' Only c is emptied; a and b still hold "0" from the last case.
                   f.tc.Text = ""
                   f.crisolvi.PerformClick()
                   Assert.Equal({VUOTO}, Messaggi)
               End Sub)
    End Sub

    <Fact>
    Sub Grafico_CurvaDoveLaMettonoAxBxC()
        Esegui(Sub()
                   ApriIndex().GraphToolStripMenuItem.PerformClick()
                   Dim f = Finestre.graph
                   f.ta.Text = "1"
                   f.tb.Text = "-2"
                   f.tc.Text = "-3"
                   f.cdisegna.PerformClick()
                   Dim immagine = CType(f.pgrafico.Image, Bitmap)
                   ' Whether a pixel of the colour stands at the point or next to it.
                   Dim vicino = Function(px As Integer, py As Integer, colore As Func(Of Color, Boolean))
                                   ' Checking the 3×3 block around the point tolerates a one-pixel
                                   ' offset from rounding the coordinates.
                                   For dx = -1 To 1
                                       For dy = -1 To 1
                                           If colore(immagine.GetPixel(px + dx, py + dy)) Then Return True
                                       Next
                                   Next
                                   Return False
                               End Function
                   Dim rosso = Function(px As Integer, py As Integer) vicino(px, py, Function(c) c.R > 200 And c.G < 100)
                   Dim nero = Function(px As Integer, py As Integer) vicino(px, py, Function(c) c.R < 100 And c.G < 100)
                   ' The picture spans 20 units across its width with the origin at its centre; y
                   ' is subtracted because pixel rows grow downward.
                   Dim scala = f.pgrafico.Width / 20
                   ' y = x² - 2x - 3: x = -1 gives 0, x = 1 gives the vertex -4, x = 4 gives 5.
                   For Each x In {-2.0, -1.0, 0.0, 1.0, 2.5, 4.0}
                       Dim y = x * x - 2 * x - 3
                       Assert.True(rosso(f.pgrafico.Width / 2 + x * scala, f.pgrafico.Height / 2 - y * scala), "x = " & x)
                   Next
                   ' At x = 5 the curve is at y = 12, so the point (5, -5) must show no red.
                   Assert.False(rosso(f.pgrafico.Width / 2 + 5 * scala, f.pgrafico.Height / 2 + 5 * scala))
                   ' Black near the top of the vertical axis and near the left end of the
                   ' horizontal axis shows both axes are drawn across the picture.
                   Assert.True(nero(f.pgrafico.Width / 2, 5) And nero(5, f.pgrafico.Height / 2))
               End Sub)
    End Sub
End Class
