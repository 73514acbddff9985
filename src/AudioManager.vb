''' <summary>
''' Aiuto alla lettura: quando il puntatore si ferma su un controllo registrato, riproduce la sua clip vocale.
''' </summary>
Public Class AudioManager
    Private ReadOnly Pausa As Integer
    Private WithEvents Attesa As New Timer()
    ' Riproduzione che partirà allo scadere del ritardo
    Private InAttesa As Action
    ' Controllo la cui clip è in riproduzione, e quando è partita
    Private InRiproduzione As Control
    Private UltimaClip As Date = Date.MinValue

    ''' <param name="ritardo">Millisecondi di sosta del puntatore prima che la clip parta.</param>
    ''' <param name="pausa">Millisecondi dopo l'inizio di una clip in cui non ne parte un'altra.</param>
    Public Sub New(ritardo As Integer, pausa As Integer)
        Attesa.Interval = ritardo
        Me.Pausa = pausa
    End Sub

    ''' <param name="clip">Chiesta allo scadere del ritardo: Nothing non riproduce nulla.</param>
    ''' <param name="ripeti">Riproduce la clip di continuo invece che una volta.</param>
    ''' <param name="fermaAllUscita">Ferma la clip quando il puntatore lascia il controllo.</param>
    Public Sub Register(controllo As Control, clip As Func(Of IO.Stream), ripeti As Boolean, fermaAllUscita As Boolean)
        AddHandler controllo.MouseEnter,
            Sub()
                Attesa.Stop()
                InAttesa = Sub() Riproduci(controllo, clip, ripeti)
                Attesa.Start()
            End Sub
        AddHandler controllo.MouseLeave,
            Sub()
                Attesa.Stop()
                If fermaAllUscita AndAlso InRiproduzione Is controllo Then
                    My.Computer.Audio.Stop()
                    InRiproduzione = Nothing
                End If
            End Sub
    End Sub

    Private Sub Attesa_Tick(sender As Object, e As EventArgs) Handles Attesa.Tick
        Attesa.Stop()
        InAttesa()
    End Sub

    Private Sub Riproduci(controllo As Control, clip As Func(Of IO.Stream), ripeti As Boolean)
        If (Date.Now - UltimaClip).TotalMilliseconds < Pausa Then Return
        Dim suono As IO.Stream = clip()
        If suono Is Nothing Then Return
        My.Computer.Audio.Play(suono, If(ripeti, AudioPlayMode.BackgroundLoop, AudioPlayMode.Background))
        UltimaClip = Date.Now
        InRiproduzione = controllo
    End Sub
End Class
