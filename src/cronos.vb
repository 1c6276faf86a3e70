''' <summary>
''' A stopwatch form. Start reads hours, minutes, seconds and hundredths from four text boxes,
''' checks them, stores them in shared Int64 fields and enables the timers. Each Timer1 tick
''' advances those fields and writes the changed ones back to the boxes. Stop disables the timers,
''' and because start re-reads the boxes, the next start continues from the shown time. Reset zeroes
''' the fields and boxes but leaves the timers running or stopped as they were.
''' </summary>
Public Class cronos

#Region "Variables"
    ''' <summary>
    ''' Running count, kept in step with the four text boxes by every handler below.
    ''' </summary>
    Dim ore, minuti, secondi, cent As Int64
#End Region

    Private Sub cstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cstart.Click
        ' Plain Or evaluates all four tests; blank boxes are caught here before IsNumeric runs.
        If tore.Text = "" Or tminuti.Text = "" Or tsecondi.Text = "" Or tcent.Text = "" Then
            MsgBox("Attention. One or more text cases don't contain a value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        If Not IsNumeric(tore.Text) Or Not IsNumeric(tminuti.Text) Or _
       Not IsNumeric(tsecondi.Text) Or Not IsNumeric(tcent.Text) Then
            MsgBox("Attention. One or more text cases do not contain a numerical value. Please insert a numerical value.", _
                   MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        Else
            ' Val returns a Double that is rounded on assignment to Int64. For example, "59.6"
            ' becomes 60, which the range check then rejects.
            ore = Val(tore.Text)
            secondi = Val(tsecondi.Text)
            minuti = Val(tminuti.Text)
            cent = Val(tcent.Text)
        End If
        ' The tick handler compares with 59, and cents with 99, by equality, so a larger starting
        ' value would never wrap. Hours have no upper limit.
        If ore < 0 Or _
           secondi < 0 Or secondi > 59 Or _
          minuti < 0 Or minuti > 59 Or _
          cent < 0 Or cent > 99 Then
            MsgBox("Attention. There is a mistake with a value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        Else
            ' Swapping the button states stops start from being pressed again while the count
            ' runs.
            Timer1.Enabled = True
            Timer2.Enabled = True
            cstart.Enabled = False
            cstop.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs every 10 ms, per the designer Interval. Hundredths wrap at 99 into seconds.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Carries from hundredths up to hours, and each field is rewritten only when it changes,
        ' so 0:59:59:99 becomes 1:0:0:0 in one tick.
        If cent = 99 Then
            cent = 0
            tcent.Text = cent
            If secondi = 59 Then
                secondi = 0
                tsecondi.Text = secondi
                If minuti = 59 Then
                    minuti = 0
                    tminuti.Text = minuti
                    ore += 1
                    tore.Text = ore
                Else
                    minuti += 1
                    tminuti.Text = minuti
                End If
            Else
                secondi += 1
                tsecondi.Text = secondi
            End If
        Else
            cent += 1
            tcent.Text = cent
        End If
    End Sub

    Private Sub cronos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub cstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cstop.Click
        ' The fields keep their values, and the boxes still show them.
        cstop.Enabled = False
        cstart.Enabled = True
        Timer1.Enabled = False
        Timer2.Enabled = False
    End Sub

    Private Sub creset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles creset.Click
        ' Timer state is untouched, so a running stopwatch restarts from 0:0:0:0.
        cent = 0
        secondi = 0
        minuti = 0
        ore = 0
        tore.Text = ore
        tsecondi.Text = secondi
        tminuti.Text = minuti
        tcent.Text = cent
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
