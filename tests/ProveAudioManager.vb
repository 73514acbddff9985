''' <summary>
''' Tests AudioManager's hover timing on the single UI thread from SuThreadUI, where Attendi pumps
''' messages so the Windows Forms timer can tick. Pointer movement is simulated with Solleva. Each
''' clip function records its own calls, so a count or a list shows whether Riproduci got past the
''' pause check.
''' </summary>
Public Class ProveAudioManager

    <Fact>
    Public Sub LaClipSiChiedeSoloDopoCheIlPuntatoreSiEFermatoIlTempoDato()
        SuThreadUI(
            Sub()
                Dim aiuto As New AudioManager(300, 1000)
                Dim etichetta As New Label()
                Dim richieste As Integer
                aiuto.Register(etichetta, Function()
                                              richieste += 1
                                              Return Nothing
                                          End Function, False, True)

                ' Uscito prima del ritardo: nessuna clip.
                Solleva(etichetta, "OnMouseEnter")
                ' At 150 ms the 300 ms delay has not elapsed. The leave stops the timer, so the
                ' following 400 ms wait produces no tick.
                Attendi(Function() False, 150)
                Solleva(etichetta, "OnMouseLeave")
                Attendi(Function() False, 400)
                Assert.Equal(0, richieste)

                Solleva(etichetta, "OnMouseEnter")
                Attendi(Function() False, 150)
                Assert.Equal(0, richieste)
                Assert.True(Attendi(Function() richieste = 1, 1000))
            End Sub)
    End Sub

    <Fact>
    Public Sub NellaPausaDopoUnaClipNonNeParteUnAltraMaUnaClipVuotaNonContaTroppo()
        SuThreadUI(
            Sub()
                Dim aiuto As New AudioManager(100, 2000)
                Dim vuota As New Label(), prima As New Label(), seconda As New Label()
                Dim chieste As New List(Of Label)
                aiuto.Register(vuota, Function()
                                          chieste.Add(vuota)
                                          Return Nothing
                                      End Function, False, True)
                For Each etichetta In {prima, seconda}
                    aiuto.Register(etichetta, Function()
                                                  chieste.Add(etichetta)
                                                  Return Indice_Corsi_EvneVex.My.Resources.clicca
                                              End Function, False, True)
                Next

                ' Each label waits 300 ms, past the 100 ms delay. The empty clip leaves UltimaClip
                ' unchanged, so prima still plays. Seconda ticks about 300 ms after prima started,
                ' inside the 2000 ms pause, so Riproduci returns before asking for its clip.
                For Each etichetta In {vuota, prima, seconda}
                    Solleva(etichetta, "OnMouseEnter")
                    Attendi(Function() False, 300)
                    Solleva(etichetta, "OnMouseLeave")
                Next
                Assert.Equal({vuota, prima}, chieste)
            End Sub)
    End Sub
End Class
