''' <summary>
''' Drives the program's windows end to end on the UI thread: startup through the application
''' framework, the move from the welcome screen to the course screen, a course presentation opened
''' from its image, the instructions, and the reading-aid menu. Modal windows are opened with
''' ApriSenzaAttesa so the test keeps control. Each test that opens the course screen disposes it at
''' the end.
''' </summary>
Public Class ProveFinestre

    ' La prova gira dentro il ciclo dei messaggi del programma, appena questo è inattivo, e lo chiude come ESCI.
    <Fact>
    Public Sub AvvioMostraIlBenvenutoEPassaAiCorsiConLaStessaDisposizione()
        SuThreadUI(
            Sub()
                Dim errore As Exception = Nothing
                Dim prova As EventHandler = Nothing
                prova = Sub()
                            ' Removed first so the handler runs only at the first idle, not every
                            ' time the loop goes idle again.
                            RemoveHandler Application.Idle, prova
                            Try
                                Dim benvenuto = Application.OpenForms.OfType(Of FrmInizioAnno).Single()
                                Assert.True(benvenuto.Visible)
                                Assert.NotNull(benvenuto.BackgroundImage)
                                Assert.NotNull(benvenuto.Icon)

                                benvenuto.WindowState = FormWindowState.Normal
                                benvenuto.Size = New Size(1100, 800)
                                benvenuto.Location = New Point(30, 40)
                                benvenuto.BtnCorsi.PerformClick()

                                Dim corsi = Application.OpenForms.OfType(Of FrmPresentaCorsi).Single()
                                Assert.True(corsi.Visible)
                                Assert.False(benvenuto.Visible)
                                Assert.Equal(FormWindowState.Normal, corsi.WindowState)
                                ' The course screen takes on the welcome window's normal state,
                                ' location 30,40 and size 1100x800.
                                Assert.Equal(New Rectangle(30, 40, 1100, 800), corsi.Bounds)
                                Assert.True(Attendi(Function() corsi.BtnIncantesimi.BackColor = Grigio))
                            Catch ex As Exception
                                errore = ex
                            Finally
                                ' Exit in Finally ends Run even when an assertion fails. The error
                                ' is then rethrown after Run with its original stack.
                                Application.Exit()
                            End Try
                        End Sub
                AddHandler Application.Idle, prova
                Indice_Corsi_EvneVex.My.MyProject.Application.Run(New String() {})
                If errore IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(errore).Throw()
                Assert.Empty(Application.OpenForms)
            End Sub)
    End Sub

    <Fact>
    Public Sub ImmagineDelCorsoApreLaSuaPresentazione()
        SuThreadUI(
            Sub()
                Dim corsi = SchermataCorsi()
                Dim presentazione = Finestre.FrmPresentazione1
                Dim logoPrecedente As Image = Nothing
                ' Volo is course 5 and Mente is course 8, so the expected names are NomiCorsi(4)
                ' and NomiCorsi(7). A logo that differs from the previous one shows the picture
                ' changed along with the course.
                For Each scelta In {(corsi.PicLogoVolo, "VOLO SULLA SCOPA"), (corsi.PicLogoMente, "POTERI MENTALI")}
                    ' Picture boxes are clicked through OnClick by reflection. The click ends in
                    ' ShowDialog, which the disabled window refuses.
                    ApriSenzaAttesa(presentazione, Sub() Solleva(scelta.Item1, "OnClick"))
                    Assert.Equal(scelta.Item2, presentazione.LblCorso.Text)
                    Assert.NotNull(presentazione.PicLogo.BackgroundImage)
                    Assert.NotSame(logoPrecedente, presentazione.PicLogo.BackgroundImage)
                    logoPrecedente = presentazione.PicLogo.BackgroundImage
                    ' Hidden rather than closed, so the same instance is shown again on the next
                    ' pass.
                    presentazione.Hide()
                Next
                presentazione.Dispose()
                corsi.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub IstruzioniMostranoIlTestoETornanoAiCorsi()
        SuThreadUI(
            Sub()
                Dim corsi = SchermataCorsi()
                Dim istruzioni = Finestre.FrmIstruzioni
                ApriSenzaAttesa(istruzioni, Sub() corsi.ISTRUZIONIDUSOToolStripMenuItem.PerformClick())
                Assert.Contains("CARTELLA", istruzioni.LblIstruzioni.Text)

                istruzioni.BtnTorna.PerformClick()
                Assert.False(istruzioni.Visible)
                Assert.True(corsi.Visible)
                corsi.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub AiutoLetturaSiDisattivaDalMenu()
        SuThreadUI(
            Sub()
                Dim corsi = SchermataCorsi()
                ' Set to True first so the click is seen switching it off. The caption then offers
                ' to turn it back on.
                aiutolettura = True
                corsi.ATTIVAAIUTOLETTURAToolStripMenuItem.PerformClick()
                Assert.False(aiutolettura)
                Assert.Equal("ATTIVA AIUTO LETTURA", corsi.ATTIVAAIUTOLETTURAToolStripMenuItem.Text)
                corsi.Dispose()
            End Sub)
    End Sub
End Class
