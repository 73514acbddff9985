' Main menu form that lists a set of courses, each run as an external program. On load it collects
' program names from the Tag of each button in TableLayoutPanel1, awaits TrovaCorsi to map those
' names to file paths in ListPrograms, and then styles the buttons by whether their file exists.
' The folder and reset buttons run the same search again, and a chosen folder that finds nothing
' brings back the previous map. A course button starts its program and keeps the form minimized
' until it exits, while a logo opens the presentation dialog for that course number.
Imports System.ComponentModel
Imports System.Security.AccessControl

Public Class FrmPresentaCorsi
    ''' <summary>
    ''' Filled once in Load from the button Tags, then reused unchanged by every search.
    ''' </summary>
    Private ElencoProgrammi As New List(Of String)
    ''' <summary>
    ''' The position in this array sets the course number used by Arraypicture_click, so reordering
    ''' it renumbers the courses.
    ''' </summary>
    Private Arraypicture As PictureBox()
    ''' <summary>
    ''' When True, RunProg blocks until the started program exits.
    ''' </summary>
    Private AttendiUscita As Boolean = True
    ''' <summary>
    ''' Maps a program name, taken from a button Tag, to its file path. Every search replaces the
    ''' whole map.
    ''' </summary>
    Private ListPrograms As Dictionary(Of String, String)
    Private Tips As New ToolTip
    Dim AM As New AudioManager(500, 1000)

    Private Sub Form_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Only a Normal state restores size and location. Location is applied only after
        ' StartPosition is set to Manual, because otherwise the start position would override it.
        Me.WindowState = LayoutManager.LastState
        If LayoutManager.LastState = FormWindowState.Normal Then
            Me.Size = LayoutManager.LastSize
            If LayoutManager.HasLocation Then
                Me.StartPosition = FormStartPosition.Manual
                Me.Location = LayoutManager.LastLocation
            End If
        End If

    End Sub

    Private Sub AbilitaPulsanti(Optional primoAvvio As Boolean = False)
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Button Then
                Dim btn As Button = DirectCast(ctrl, Button)

                ' Nothing in this form passes True, so the enable and disable logic below is the
                ' branch that runs.
                If primoAvvio Then
                    ' Avvio: disabilita tutti i pulsanti
                    btn.Enabled = False
                    btn.BackColor = Color.FromArgb(214, 214, 214)
                Else
                    If btn.Tag IsNot Nothing Then
                        ' FirstOrDefault on a dictionary gives a default pair with a Nothing Value
                        ' when no key matches. The Nothing check on the next line relies on this.
                        ' The match ignores case, so a Tag of "Volo" finds the key "volo".
                        Dim programma As KeyValuePair(Of String, String) = ListPrograms.FirstOrDefault(Function(k) k.Key.ToLower() = btn.Tag.ToString().ToLower())
                        If programma.Value IsNot Nothing AndAlso IO.File.Exists(programma.Value) Then
                            btn.Enabled = True
                            btn.ForeColor = Color.Black
                            btn.BackColor = Color.FromArgb(255, 199, 149)
                            btn.Cursor = Cursors.Hand
                        Else
                            btn.ForeColor = Color.White
                            btn.BackColor = Color.FromArgb(214, 214, 214)
                            btn.Cursor = Cursors.Default
                            Tips.SetToolTip(btn, "Non ancora disponibile")
                        End If
                    End If

                End If
            End If
        Next
    End Sub

    Private Sub Arraybutton_click(sender As Object, e As EventArgs) Handles BtnPozioni.Click, BtnIncantesimi.Click, BtnAnimali.Click, BtnPiante.Click, BtnVolo.Click, BtnMente.Click, BtnTeletrasporto.Click, BtnFuturo.Click
        Dim btn As Button = DirectCast(sender, Button)
        ' This lookup compares keys with the exact case of the Tag, unlike AbilitaPulsanti. The
        ' file is checked again here because it may have been removed since the buttons were
        ' styled.
        Dim programma As KeyValuePair(Of String, String) = ListPrograms.FirstOrDefault(Function(k) k.Key = btn.Tag)
        If programma.Value IsNot Nothing AndAlso IO.File.Exists(programma.Value) Then
            RunProg(programma.Value)
        Else
            MessageBox.Show("Il programma non è al momento disponibile.", "File mancante o invalido", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub RunProg(file As String)
        Try
            ' Process.Start can return Nothing, for example when the shell hands the file to an
            ' already running process. In that case there is nothing to wait for and the form
            ' stays as it is.
            Using proc As Process = Process.Start(file)
                If proc IsNot Nothing AndAlso AttendiUscita Then
                    Dim stato As FormWindowState = Me.WindowState
                    Me.WindowState = FormWindowState.Minimized
                    ' WaitForExit blocks the UI thread, so the form does not respond until the
                    ' launched program closes. The saved state is then put back.
                    proc.WaitForExit()
                    Me.WindowState = stato
                End If
            End Using

        Catch ex As Exception
            MessageBox.Show("Il programma non è al momento disponibile." & vbNewLine & ex.Message, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Arraypicture_click(sender As Object, e As EventArgs) Handles PicLogoPozioni.Click, PicLogoIncantesimi.Click, PicLogoAnimali.Click, PicLogoPiante.Click, PicLogoVolo.Click, PicLogoFuturo.Click, PicLogoTeletrasporto.Click, PicLogoMente.Click
        Dim pic As PictureBox = DirectCast(sender, PictureBox)
        ' The result is one-based. PicLogoPozioni at index 0 gives 1 and PicLogoFuturo at index 5
        ' gives 6. A picture missing from the array would give -1 + 1 = 0.
        numerocorso = Array.IndexOf(Me.Arraypicture, pic) + 1
        FrmPresentazione1.ShowDialog(Me)
    End Sub

    Public Sub RegistraControlli()
        ' The flag is read inside each lambda rather than at registration. The value of
        ' aiutolettura when a lambda runs decides whether it returns a resource or Nothing, so
        ' toggling the menu needs no new registration.
        AM.Register(BtnPozioni, Function() If(aiutolettura, My.Resources.pozioni, Nothing), False, True)
        AM.Register(BtnIncantesimi, Function() If(aiutolettura, My.Resources.Incantesimi, Nothing), False, True)
        AM.Register(BtnAnimali, Function() If(aiutolettura, My.Resources.Animali, Nothing), False, True)
        AM.Register(BtnPiante, Function() If(aiutolettura, My.Resources.piante, Nothing), False, True)
        AM.Register(BtnVolo, Function() If(aiutolettura, My.Resources.volo, Nothing), False, True)
        AM.Register(BtnMente, Function() If(aiutolettura, My.Resources.poterimentali, Nothing), False, True)
        AM.Register(BtnTeletrasporto, Function() If(aiutolettura, My.Resources.teletrasporto, Nothing), False, True)
        AM.Register(BtnFuturo, Function() If(aiutolettura, My.Resources.futuro, Nothing), False, True)
        AM.Register(LblInfo, Function() If(aiutolettura, My.Resources.clicca, Nothing), False, True)
        AM.Register(BtnMathMagic, Function() If(aiutolettura, My.Resources.scarica_intro, Nothing), False, True)
    End Sub
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Composited painting draws the window and its child controls together off screen,
            ' which cuts flicker on this control-heavy layout.
            cp.ExStyle = cp.ExStyle Or &H2000000 ' WS_EX_COMPOSITED
            Return cp
        End Get
    End Property

    Private Sub Form_closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only closes started by the user get the prompt. Application.Exit closes forms with a
        ' different CloseReason, so calling it below does not prompt a second time.
        If e.CloseReason = CloseReason.UserClosing Then
            Dim result As DialogResult = MessageBox.Show(
            "Sei sicuro di voler uscire?",
            "Conferma uscita",
            MessageBoxButtons.YesNo,
            MessageBoxIcon.Question)
            If result = DialogResult.No Then
                ' Abort the FormClosing 
                e.Cancel = True
            Else
                ' Continue with the OnApplicationExit message processing 
                Application.Exit()
            End If
        End If

    End Sub

    Private Sub ESCIToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles ESCIToolStripMenuItem.Click
        If MessageBox.Show("Sei sicuro di voler uscire?", "Conferma uscita", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = vbYes Then
            Application.Exit()
        End If
    End Sub

    Private Sub BtnCartella_Click(sender As Object, e As EventArgs) Handles BtnCartella.Click
        FindPath()
    End Sub
    Private Sub BtnReset_Click(sender As Object, e As EventArgs) Handles BtnReset.Click
        ResetPath()
    End Sub

    Private Sub PROGETTOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PROGETTOToolStripMenuItem.Click
        MessageBox.Show("EVNEVEX" & " è una suite di programmi volti ad accompagnare gli alunni di classe prima nel percorso di apprendimento dei " & "CONCETTI MATEMATICI" & " dell'intero anno scolastico." & vbNewLine & "Info e download: https://www.scuolaincantata.example/progetto/", "Informazioni sul progetto")
    End Sub

    Private Sub INFOPROGRAMMAToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles INFOPROGRAMMAToolStripMenuItem.Click
        MessageBox.Show(
        "Indice Corsi EvneVex - Versione 1.0" & vbNewLine &
        "Progettato e realizzato da Laura Fontana, con la collaborazione di Paolo Greco, " &
        "che l'autrice ringrazia sentitamente per il preziosissimo supporto tecnico." & vbNewLine &
        "Data di rilascio: Settembre 2026" & vbNewLine &
        "Copyright © 2026 Laura Fontana. Tutti i diritti riservati." & vbNewLine &
        "Sito dell'autrice: " & "https://www.scuolaincantata.example",
        "Informazioni sul programma"
        )
    End Sub

    Private Sub ATTIVAAIUTOLETTURAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ATTIVAAIUTOLETTURAToolStripMenuItem.Click
        ' The menu text always shows the action the next click will take, not the current state.
        If aiutolettura Then
            aiutolettura = False
            ATTIVAAIUTOLETTURAToolStripMenuItem.Text = "ATTIVA AIUTO LETTURA"
        Else
            aiutolettura = True
            Try
                ' Background mode returns at once, so the message box below appears while the
                ' sound is still playing.
                My.Computer.Audio.Play(My.Resources.aiutolettura, AudioPlayMode.Background)
            Catch ex As Exception
                MessageBox.Show("Errore durante la riproduzione del suono: " & ex.Message)
            End Try
            MsgBox("HAI ATTIVATO L'AIUTO ALLA LETTURA. PASSA IL MOUSE SUL TESTO PER SENTIRE IL COMANDO VOCALE")
            ATTIVAAIUTOLETTURAToolStripMenuItem.Text = "DISATTIVA AIUTO LETTURA"
        End If

    End Sub

    Private Sub ISTRUZIONIDUSOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ISTRUZIONIDUSOToolStripMenuItem.Click
        FrmIstruzioni.ShowDialog(Me)
    End Sub

    Public Async Sub FrmPresentaCorsi_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.WindowState = FormWindowState.Maximized
        Me.StartPosition = FormStartPosition.CenterScreen

        ' Arraypicture is assigned here, before any logo can be clicked.
        Arraypicture = {PicLogoPozioni, PicLogoIncantesimi, PicLogoAnimali, PicLogoPiante, PicLogoVolo, PicLogoFuturo, PicLogoTeletrasporto, PicLogoMente}
        'carica lista programmi
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Button Then
                Dim btn As Button = DirectCast(ctrl, Button)
                If btn.Tag IsNot Nothing Then
                    ElencoProgrammi.Add(btn.Tag.ToString())
                End If
            End If
        Next
        ' Async Sub lets the form stay responsive during the search. The wait cursor marks the
        ' await and is reset once it finishes.
        Me.Cursor = Cursors.WaitCursor
        ListPrograms = Await TrovaCorsi(ElencoProgrammi)
        Me.Cursor = Cursors.Default
        AbilitaPulsanti(primoAvvio:=False)
        Tips.SetToolTip(BtnCartella, "Cerca i programmi in un percorso specifico")
        Tips.SetToolTip(BtnReset, "Azzera tutto e riparti con le impostazioni predefinite")
        ' Registration comes after the search has finished.
        RegistraControlli()

    End Sub

    Private Async Sub FindPath()
        Using dlg As New FolderBrowserDialog()
            If dlg.ShowDialog() = DialogResult.OK Then
                ' A copy is taken before Clear, because the copy is the only way to restore the
                ' old map if the new folder holds none of the programs.
                Dim precedenti As New Dictionary(Of String, String)(ListPrograms)
                Me.Cursor = Cursors.WaitCursor
                ListPrograms.Clear()
                ' RootPath is written before the await, so the search runs while the setting holds
                ' the chosen folder. It is blanked again below if nothing is found.
                My.Settings.RootPath = dlg.SelectedPath  ' salvataggio del percorso root
                ListPrograms = Await TrovaCorsi(ElencoProgrammi)
                Me.Cursor = Cursors.Default
                If ListPrograms.Count > 0 Then
                    AbilitaPulsanti(primoAvvio:=False)
                Else
                    ListPrograms = precedenti
                    My.Settings.RootPath = ""
                    MessageBox.Show("Nessun programma trovato in " & vbNewLine & dlg.SelectedPath, "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End Using
    End Sub
    Private Async Sub ResetPath()
        ListPrograms.Clear()
        My.Settings.RootPath = ""
        ' The saved path list may be Nothing in the settings, hence the check. Save makes the
        ' cleared values persist before the search runs again.
        If My.Settings.ListaPercorsiProgrammi IsNot Nothing Then
            My.Settings.ListaPercorsiProgrammi.Clear()
        End If
        My.Settings.Save()
        Me.Cursor = Cursors.WaitCursor
        ListPrograms = Await TrovaCorsi(ElencoProgrammi)
        Me.Cursor = Cursors.Default
        AbilitaPulsanti(primoAvvio:=False)
    End Sub
    Private Async Sub BtnMathMagic_Click(sender As Object, e As EventArgs) Handles BtnMathMagic.Click
        ' UseShellExecute is set explicitly because a web address can only be opened through the
        ' shell. On newer .NET the default for this property is False.
        Process.Start(New ProcessStartInfo("https://www.scuolaincantata.example/intro") With {.UseShellExecute = True})
    End Sub

End Class
