''' <summary>
''' Tests the course search on a real folder tree and on the program folder, then how the course
''' screen reacts to what it finds. Tests write RootPath in the shared settings. Dispose, which
''' xUnit calls after each test, clears RootPath, so a test that does not set it searches
''' Application.StartupPath.
''' </summary>
Public Class ProveCorsi
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Impostazioni.RootPath = ""
    End Sub

    <Fact>
    Public Async Function TrovaCorsiCercaNellaCartellaSceltaSoloINomiEsatti() As Task
        Dim cartella = CartellaCorsi("Corso Volo Scopa", "Altro")
        ' Only .exe files are enumerated, so a listed name with another extension is ignored, and
        ' so is Altro.exe, which is not listed.
        IO.File.WriteAllText(IO.Path.Combine(cartella, "Corso Incantesimi.txt"), "")
        Impostazioni.RootPath = cartella

        Dim trovati = Await TrovaCorsi(New List(Of String) From {"Corso Volo Scopa", "Corso Incantesimi"})

        ' The search descends into subfolders, so the program in corsi is found, and the saved
        ' path list is replaced by exactly this one path.
        Dim percorso = IO.Path.Combine(cartella, "corsi", "Corso Volo Scopa.exe")
        Assert.Equal({"Corso Volo Scopa"}, trovati.Keys.ToArray())
        Assert.Equal(percorso, trovati("Corso Volo Scopa"))
        Assert.Equal({percorso}, Impostazioni.ListaPercorsiProgrammi.Cast(Of String).ToArray())

        ' Una cartella senza corsi dà un elenco vuoto.
        Impostazioni.RootPath = IO.Path.Combine(cartella, "corsi", "vuota")
        IO.Directory.CreateDirectory(Impostazioni.RootPath)
        ' Only the chosen folder and its subfolders are searched, so the Volo program in the
        ' parent folder is not found.
        Assert.Empty(Await TrovaCorsi(New List(Of String) From {"Corso Volo Scopa"}))
    End Function

    <Fact>
    Public Async Function TrovaCorsiSenzaCartellaSceltaCercaInQuellaDelProgramma() As Task
        ' Il programma che esegue le prove è già nella sua cartella: lo si cerca come un corso.
        Dim programma = IO.Directory.GetFiles(Application.StartupPath, "*.exe").First()
        Dim nome = IO.Path.GetFileNameWithoutExtension(programma)
        Dim trovati = Await TrovaCorsi(New List(Of String) From {nome})
        Assert.Equal(programma, trovati(nome))
    End Function

    <Fact>
    Public Sub SchermataCorsiAvviaIlCorsoTrovato()
        Dim cartella = CartellaCorsi("Corso Volo Scopa")
        Impostazioni.RootPath = cartella
        SuThreadUI(
            Sub()
                ' SchermataCorsi returns once BtnIncantesimi is grey, which marks the end of the
                ' search. Volo was found, so it is peach with a hand cursor.
                Dim corsi = SchermataCorsi()
                Assert.Equal(Pesca, corsi.BtnVolo.BackColor)
                Assert.Equal(Cursors.Hand, corsi.BtnVolo.Cursor)
                Assert.Equal(Color.White, corsi.BtnIncantesimi.ForeColor)
                Assert.Equal(Cursors.Default, corsi.BtnIncantesimi.Cursor)

                Dim stato = corsi.WindowState
                corsi.BtnVolo.PerformClick()
                Assert.True(IO.File.Exists(IO.Path.Combine(cartella, "corsi", "Corso Volo Scopa.exe.segno")))
                Assert.Equal(stato, corsi.WindowState)
                corsi.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub AzzeraCancellaLaCartellaSceltaECercaDiNuovo()
        Impostazioni.RootPath = CartellaCorsi("Corso Volo Scopa")
        SuThreadUI(
            Sub()
                Dim corsi = SchermataCorsi()
                Assert.Equal(Pesca, corsi.BtnVolo.BackColor)

                corsi.BtnReset.PerformClick()
                ' With RootPath cleared, the new search runs in the program folder. The wait for
                ' grey covers that search.
                Assert.True(Attendi(Function() corsi.BtnVolo.BackColor = Grigio))
                Assert.Equal("", Impostazioni.RootPath)
                Assert.Empty(Impostazioni.ListaPercorsiProgrammi)
                corsi.Dispose()
            End Sub)
    End Sub
End Class
