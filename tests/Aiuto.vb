<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one thread of its own, as the program runs all its windows on one, with a
''' timer that answers the message boxes and the Save dialog that the windows open.
''' </summary>
Module Aiuto
    Private ReadOnly lavori As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private filo As Thread
    ''' <summary>Texts of the message boxes answered during the test, in order.</summary>
    Public Messaggi As New List(Of String)
    ''' <summary>How the message boxes are answered.</summary>
    Public Risposta As DialogResult
    ''' <summary>The file name typed in the Save dialog; Nothing presses Cancel.</summary>
    Public FileDaSalvare As String

    Sub Esegui(ByVal azione As Action)
        SyncLock lavori
            If filo Is Nothing Then
                filo = New Thread(AddressOf Ciclo)
                filo.SetApartmentState(ApartmentState.STA)
                filo.IsBackground = True
                filo.Start()
            End If
        End SyncLock
        Dim errore As ExceptionDispatchInfo = Nothing
        Dim fatto As New ManualResetEventSlim()
        lavori.Add(Sub()
                       Messaggi.Clear()
                       Risposta = DialogResult.OK
                       FileDaSalvare = Nothing
                       Try
                           azione()
                       Catch ex As Exception
                           errore = ExceptionDispatchInfo.Capture(ex)
                       End Try
                       For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
                           f.Close()
                       Next
                       ' Until the thread pumps again, the X server still shows the closed windows.
                       Application.DoEvents()
                       fatto.Set()
                   End Sub)
        fatto.Wait()
        If errore IsNot Nothing Then errore.Throw()
    End Sub

    Private Sub Ciclo()
        Dim risponditore As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler risponditore.Tick, AddressOf Rispondi
        risponditore.Start()
        For Each lavoro In lavori.GetConsumingEnumerable()
            lavoro()
        Next
    End Sub

    Private Sub Rispondi(ByVal sender As Object, ByVal e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            If f.GetType().Name = "MessageBoxForm" Then
                Messaggi.Add(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                f.DialogResult = Risposta
            ElseIf f.GetType().Name = "DialogForm" Then
                Dim dialogo = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                Dim campo = Function(nome As String) GetType(FileDialog).GetField(nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialogo)
                If FileDaSalvare Is Nothing Then
                    CType(campo("cancelButton"), Button).PerformClick()
                Else
                    CType(campo("fileNameComboBox"), ComboBox).Text = FileDaSalvare
                    CType(campo("openSaveButton"), Button).PerformClick()
                End If
            End If
        Next
    End Sub

    ''' <summary>Lets the windows' timers run until the condition holds, for ten seconds at most.</summary>
    Sub Attendi(ByVal condizione As Func(Of Boolean))
        Dim fine = Now.AddSeconds(10)
        Do Until condizione()
            If Now > fine Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>The program's default form instances, as its own code reaches them.</summary>
    Function Finestre() As My.MyProject.MyForms
        Return My.MyProject.Forms
    End Function

    ''' <summary>Shows index as the program starts it, with its alpha notice answered.</summary>
    Function ApriIndex() As index
        Dim finestra = Finestre.index
        finestra.Show()
        Messaggi.Clear()
        Return finestra
    End Function

    ''' <summary>msgs(n) of index, as langs\en.ln holds it.</summary>
    Function Messaggio(ByVal n As Integer) As String
        Return Mid(IO.File.ReadAllLines("langs\en.ln")(n - 1), 11)
    End Function

    Public Const VUOTO As String = "Attention. One or more text cases don't contain a value."
    Public Const NON_NUMERO As String = "Attention. One or more text cases do not contain a numerical value. Please insert a numerical value."
    Public Const ERRORE As String = "Attention. There is a mistake with a value."
End Module
