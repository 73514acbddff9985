' Le finestre condividono impostazioni e moduli del programma: le prove vanno una alla volta.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Aiuti
    ' Istanze predefinite delle finestre (una serie per thread) e impostazioni del programma
    ReadOnly Property Finestre As Indice_Corsi_EvneVex.My.MyProject.MyForms
        Get
            Return Indice_Corsi_EvneVex.My.MyProject.Forms
        End Get
    End Property

    ReadOnly Property Impostazioni As Indice_Corsi_EvneVex.My.MySettings
        Get
            Return Indice_Corsi_EvneVex.My.MySettings.Default
        End Get
    End Property

    ReadOnly Property Pesca As Color = Color.FromArgb(255, 199, 149)
    ReadOnly Property Grigio As Color = Color.FromArgb(214, 214, 214)

    ' In Mono ogni contesto di sincronizzazione di Windows Forms consegna le continuazioni al primo thread
    ' che ha creato un controllo: tutte le prove con le finestre girano quindi su un unico thread STA.
    Private ReadOnly Lavori As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly ThreadUI As Threading.Thread = AvviaThreadUI()

    Private Function AvviaThreadUI() As Threading.Thread
        Dim t As New Threading.Thread(
            Sub()
                For Each lavoro In Lavori.GetConsumingEnumerable()
                    lavoro()
                Next
            End Sub)
        t.IsBackground = True
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ' Esegue la prova sul thread delle finestre e ne riporta l'esito.
    Sub SuThreadUI(prova As Action)
        Dim errore As Exception = Nothing
        Using fatto As New Threading.ManualResetEventSlim()
            Lavori.Add(
                Sub()
                    Try
                        prova()
                    Catch ex As Exception
                        errore = ex
                    Finally
                        fatto.Set()
                    End Try
                End Sub)
            fatto.Wait()
        End Using
        If errore IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(errore).Throw()
    End Sub

    ' Elabora i messaggi finché la condizione diventa vera o passano i millisecondi dati.
    Function Attendi(condizione As Func(Of Boolean), Optional ms As Integer = 10000) As Boolean
        Dim orologio = Stopwatch.StartNew()
        Do Until condizione() OrElse orologio.ElapsedMilliseconds > ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condizione()
    End Function

    ' Una cartella con i programmi dei corsi dati, in una sottocartella: ciascuno, avviato, lascia "<programma>.segno".
    Function CartellaCorsi(ParamArray corsi As String()) As String
        Dim cartella = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.Combine(cartella, "corsi"))
        For Each corso In corsi
            Dim file = IO.Path.Combine(cartella, "corsi", corso & ".exe")
            IO.File.WriteAllText(file, "#!/bin/sh" & vbLf & "touch ""$0.segno""" & vbLf)
            Process.Start("chmod", "+x """ & file & """").WaitForExit()
        Next
        Return cartella
    End Function

    ' Solleva un evento del controllo come lo farebbe il puntatore: "OnClick", "OnMouseEnter", "OnMouseLeave".
    Sub Solleva(controllo As Control, metodo As String)
        Try
            GetType(Control).GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(controllo, {EventArgs.Empty})
        Catch ex As Reflection.TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    ' Segue l'azione fino allo ShowDialog della finestra, senza attendere la finestra modale: disabilitata,
    ' la finestra rifiuta subito di aprirsi come modale. Poi la mostra, come farebbe ShowDialog.
    Sub ApriSenzaAttesa(finestra As Form, azione As Action)
        finestra.Enabled = False
        Assert.Throws(Of InvalidOperationException)(azione)
        finestra.Enabled = True
        finestra.Show()
    End Sub

    ' Mostra la schermata dei corsi e attende la fine della ricerca in Load.
    Function SchermataCorsi() As FrmPresentaCorsi
        Dim corsi = Finestre.FrmPresentaCorsi
        corsi.Show()
        Assert.True(Attendi(Function() corsi.BtnIncantesimi.BackColor = Grigio))
        Return corsi
    End Function
End Module
