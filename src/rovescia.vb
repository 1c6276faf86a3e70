Public Class rovescia
    ''' <summary>
    ''' Start values kept for Reset; the fields without the c prefix hold the time left.
    ''' </summary>
    Dim core As Long
    Dim cmin As Long
    Dim csec As Long
    Dim ccent As Long
    Dim ore As Long
    Dim minuti As Long
    Dim secondi As Long
    Dim cent As Long


    Private Sub cstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cstart.Click

        If tore.Text = "" Or tminuti.Text = "" Or tsecondi.Text = "" Or tcent.Text = "" Then
            MsgBox("Attention. One or more text cases don't contain a value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        If Not IsNumeric(tore.Text) Or Not IsNumeric(tminuti.Text) Or Not IsNumeric(tsecondi.Text) Or Not IsNumeric(tcent.Text) Then
            MsgBox("Attention. One or more text cases do not contain a numerical value. Please insert a numerical value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        ore = Val(tore.Text)
        secondi = Val(tsecondi.Text)
        minuti = Val(tminuti.Text)
        cent = Val(tcent.Text)

        ' Minutes and seconds must lie in 0 to 60, because each field counts down from 60, and
        ' cents, which are hundredths, in 0 to 99.
        If ore < 0 Or secondi < 0 Or secondi > 60 Or minuti < 0 Or minuti > 60 Or cent < 0 Or cent > 99 Then
            MsgBox("Attention. There is a mistake with a value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        Timer1.Interval = 10
        Timer2.Interval = 100

        Timer1.Enabled = True
        Timer2.Enabled = True

        cstart.Enabled = False
        cstop.Enabled = True
        tore.BackColor = SystemColors.Window

        core = ore
        csec = secondi
        ccent = cent
        cmin = minuti

        Dim vtot As Long
        ' A second weighs 100 cents and each larger unit 60 of the next, matching the tick loop:
        ' 2 seconds and 5 cents give 5 + 2*100 = 205 steps.
        vtot = cent + (secondi * 100) + (minuti * 60 * 100) + (ore * 60 * 60 * 100)
        ProgressBar1.Maximum = vtot
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = vtot

    End Sub
    ''' <summary>
    ''' Restores the start values and the progress bar; the timers are left as they are.
    ''' </summary>
    Private Sub creset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles creset.Click
        cent = ccent
        secondi = csec
        minuti = cmin
        ore = core
        ProgressBar1.Value = ProgressBar1.Maximum

        tore.Text = ore
        tsecondi.Text = secondi
        tminuti.Text = minuti
        tcent.Text = cent
    End Sub

    ''' <summary>
    ''' Start reads the text boxes again, so resuming rebuilds the progress bar from the time shown.
    ''' </summary>
    Private Sub cstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cstop.Click
        cstop.Enabled = False
        cstart.Enabled = True
        Timer1.Enabled = False
        Timer2.Enabled = False

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' A borrow of a second refills the cents to 99 and is itself a hundredth, so it moves the
        ' progress bar like a cent decrement; a borrow of a minute or an hour takes one tick,
        ' refills the lower field to 60 and leaves the progress bar alone.
        If cent = 0 Then
            If secondi = 0 Then
                If minuti = 0 Then
                    If ore = 0 Then
                        Beep()
                        ' Timers stop before the modal message box, otherwise further ticks would
                        ' open it again.
                        Timer1.Enabled = False
                        Timer2.Enabled = False
                        cstop.Enabled = False
                        cstart.Enabled = True
                        tore.BackColor = Color.Yellow
                        MsgBox("Count down completed.", MsgBoxStyle.Exclamation, "Info")

                    Else
                        ore = ore - 1
                        tore.Text = ore
                        minuti = 60
                        tminuti.Text = minuti
                    End If
                Else
                    minuti = minuti - 1
                    tminuti.Text = minuti
                    secondi = 60
                    tsecondi.Text = secondi
                End If
            Else
                secondi = secondi - 1
                tsecondi.Text = secondi
                cent = 99
                tcent.Text = cent
                ProgressBar1.Value = ProgressBar1.Value - 1
            End If
        Else
            cent = cent - 1
            tcent.Text = cent
            ProgressBar1.Value = ProgressBar1.Value - 1
        End If
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub


End Class
