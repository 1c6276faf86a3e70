''' <summary>
''' File > Exit ends the whole program with End, so these tests start the program in a process of
''' its own, from the test's folder that holds its files, and click its menus with xdotool.
''' </summary>
Public Class TestUscita

    Private Shared Function Xdotool(ByVal argomenti As String) As String
        Dim p = Process.Start(New ProcessStartInfo("xdotool", argomenti) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim uscita = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return uscita.Trim()
    End Function

    ''' <summary>The id of the visible window with that title, waiting for it to show.</summary>
    Private Shared Function Finestra(ByVal titolo As String) As String
        Dim fine = Now.AddSeconds(20)
        Do
            Dim id = Xdotool("search --onlyvisible --name """ & titolo & """")
            If id <> "" Then Return id.Split(CChar(vbLf))(0)
            If Now > fine Then Throw New TimeoutException(titolo)
            Threading.Thread.Sleep(200)
        Loop
    End Function

    ''' <summary>
    ''' Clicks File, then the item at that height in its menu, until the outcome shows: a loaded
    ''' machine may not have opened the menu yet when the item is clicked.
    ''' </summary>
    Private Shared Sub Scegli(ByVal finestra As String, ByVal y As Integer, ByVal esito As Func(Of Boolean))
        For prova = 1 To 5
            Xdotool("mousemove --window " & finestra & " 29 14 click 1")
            Threading.Thread.Sleep(1000)
            Xdotool("mousemove --window " & finestra & " 60 " & y & " click 1")
            Dim fine = Now.AddSeconds(5)
            Do Until esito()
                If Now > fine Then Continue For
                Threading.Thread.Sleep(200)
            Loop
            Return
        Next
        Assert.True(esito())
    End Sub

    ''' <summary>Starts the program and answers its alpha notice; gives the id of index's window.</summary>
    Private Shared Function Avvia(ByRef programma As Process) As String
        programma = Process.Start(New ProcessStartInfo("mono", "SimplexCalculator.exe") With {.UseShellExecute = False})
        Xdotool("mousemove --window " & Finestra("^OK$") & " 5 5 click 1")
        Return Finestra("alpha 2")
    End Function

    <Fact>
    Sub Index_EsciChiudeIlProgramma()
        Dim programma As Process = Nothing
        Try
            Scegli(Avvia(programma), 128, Function() programma.HasExited)
        Finally
            If Not programma.HasExited Then programma.Kill()
        End Try
    End Sub

    <Fact>
    Sub Semplice_EsciChiudeIlProgramma()
        Dim programma As Process = Nothing
        Try
            Scegli(Avvia(programma), 40, Function() Xdotool("search --onlyvisible --name ""^Simple Calculator$""") <> "")
            Assert.False(programma.HasExited)
            Scegli(Finestra("^Simple Calculator$"), 62, Function() programma.HasExited)
        Finally
            If Not programma.HasExited Then programma.Kill()
        End Try
    End Sub
End Class
