Module RicercaCorsi
    ''' <summary>
    ''' Cerca i programmi dei corsi ("&lt;nome corso&gt;.exe") nella cartella scelta (My.Settings.RootPath)
    ''' o, se non ne è stata scelta una, in quella del programma, sottocartelle comprese.
    ''' Restituisce nome del corso -> percorso del programma, solo per i corsi trovati.
    ''' </summary>
    Public Async Function TrovaCorsi(elenco As List(Of String)) As Task(Of Dictionary(Of String, String))
        Dim cartella As String = If(String.IsNullOrEmpty(My.Settings.RootPath), Application.StartupPath, My.Settings.RootPath)
        Dim trovati As Dictionary(Of String, String) = Await Task.Run(
            Function()
                Dim risultato As New Dictionary(Of String, String)
                For Each file As String In IO.Directory.EnumerateFiles(cartella, "*.exe", IO.SearchOption.AllDirectories)
                    Dim nome As String = IO.Path.GetFileNameWithoutExtension(file)
                    If elenco.Contains(nome) AndAlso Not risultato.ContainsKey(nome) Then
                        risultato.Add(nome, file)
                    End If
                Next
                Return risultato
            End Function)
        ' Percorsi trovati, conservati nelle impostazioni
        If My.Settings.ListaPercorsiProgrammi Is Nothing Then
            My.Settings.ListaPercorsiProgrammi = New Specialized.StringCollection()
        End If
        My.Settings.ListaPercorsiProgrammi.Clear()
        My.Settings.ListaPercorsiProgrammi.AddRange(trovati.Values.ToArray())
        Return trovati
    End Function
End Module
