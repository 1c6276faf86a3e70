''' <summary>
''' The Help menu's web jobs. The update check runs against the web site stand-in in stubs/,
''' served from a copy of its own on this machine (www.calchome.example points at 127.0.0.1).
''' </summary>
Public Class TestWeb

    ''' <summary>Serves a copy of the stand-in with the given version.pc until it is disposed.</summary>
    Private Class Sito
        Implements IDisposable
        Private ReadOnly server As Process
        Private ReadOnly cartella As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())

        Sub New(ByVal versione As String)
            Dim radice = New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
            Do Until IO.Directory.Exists(IO.Path.Combine(radice.FullName, "stubs"))
                radice = radice.Parent
            Loop
            FileIO.FileSystem.CopyDirectory(IO.Path.Combine(radice.FullName, "stubs", "www.calchome.example"), cartella)
            IO.File.WriteAllText(IO.Path.Combine(cartella, "simplex", "version.pc"), versione)
            ' The check downloads into the program's folder and won't overwrite what a stopped run left.
            IO.File.Delete(IO.Path.Combine(Application.StartupPath, "version.pc"))
            server = Process.Start(New ProcessStartInfo("python3", "-m http.server 80 --bind 127.0.0.1 --directory " & cartella) With {.UseShellExecute = False})
            Dim fine = Now.AddSeconds(10)
            Do
                Try
                    Using prova As New Net.Sockets.TcpClient("127.0.0.1", 80)
                    End Using
                    Exit Do
                Catch ex As Net.Sockets.SocketException When Now < fine
                    Threading.Thread.Sleep(100)
                End Try
            Loop
        End Sub

        Sub Dispose() Implements IDisposable.Dispose
            server.Kill()
            server.WaitForExit()
            IO.Directory.Delete(cartella, True)
        End Sub
    End Class

    <Fact>
    Sub VersioneNuova_ChiedeSeScaricare()
        Using New Sito("3")
            Esegui(Sub()
                       Dim i = ApriIndex()
                       Risposta = DialogResult.No
                       i.CheckLatestVersionToolStripMenuItem.PerformClick()
                       Assert.Equal({Messaggio(4)}, Messaggi)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Sub Avvio_SenzaVisitaConAggiornamento_ChiedeSeScaricare()
        Using New Sito("3")
            Esegui(Sub() TestFinestre.ConImpostazioni({"lan=en", "visit=no", "update=yes", "setmainwincal=no"},
                Sub()
                    Risposta = DialogResult.No
                    Finestre.index.Show()
                    Assert.Empty(Application.OpenForms.OfType(Of navigazione)())
                    Assert.Equal(Messaggio(4), Messaggi.Last())
                End Sub))
        End Using
    End Sub

    <Fact>
    Sub VersioneUguale_HaiGiaLUltima()
        Using New Sito("2")
            Esegui(Sub()
                       ApriIndex().CheckLatestVersionToolStripMenuItem.PerformClick()
                       Assert.Equal({Messaggio(2)}, Messaggi)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Sub SenzaServer_MostraIlTestoDellErrore()
        Esegui(Sub()
                   ApriIndex().CheckLatestVersionToolStripMenuItem.PerformClick()
                   Assert.Single(Messaggi)
                   Assert.DoesNotContain(Messaggi(0), {Messaggio(2), Messaggio(4)})
               End Sub)
    End Sub

    <Fact>
    Sub Licenza_MostraIlTesto()
        Esegui(Sub()
                   ApriIndex().LicenseToolStripMenuItem.PerformClick()
                   Dim l = Finestre.licenza
                   Assert.True(l.Visible)
                   Assert.Equal("Simplex Calculator is free to use and to copy, and comes with no warranty.", l.tuno.Text)
                   l.cesci.PerformClick()
                   Assert.True(l.IsDisposed)
               End Sub)
    End Sub

    ''' <summary>
    ''' Mono's WebBrowser has no engine, so the address it is sent to can't be read back here.
    ''' </summary>
    <Fact>
    Sub SitoWeb_ApreLaFinestra()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   Finestre.navigazione.Close()
                   i.VisitTheWebSiteToolStripMenuItem.PerformClick()
                   Assert.True(Finestre.navigazione.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' bug.bat needs Windows' cmd: here Shell fails on it, which shows that the menu runs it.
    ''' </summary>
    <Fact>
    Sub SegnalaBug_EsegueBugBat()
        Esegui(Sub()
                   Dim i = ApriIndex()
                   Dim ex = Assert.ThrowsAny(Of Exception)(Sub() i.ReportABugToolStripMenuItem.PerformClick())
                   Assert.Contains("Interaction.Shell", ex.StackTrace)
               End Sub)
        Assert.Contains("start http://www.calchome.example/simplex/bug.html", IO.File.ReadAllText("bug.bat"))
    End Sub
End Class
