''' <summary>
''' Plays background music on load, restores the window state, size and location from LayoutManager
''' whenever the form's visibility changes, and on the courses button saves its own layout, stops
''' the music, shows FrmPresentaCorsi and hides itself.
''' </summary>
Public Class FrmInizioAnno

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Sub Form_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' The stored window state is applied first, and size and location are restored only in the
        ' Normal state.
        Me.WindowState = LayoutManager.LastState
        ' Ripristina size e location solo se la finestra NON era massimizzata o minimizzata prima
        If LayoutManager.LastState = FormWindowState.Normal Then
            Me.Size = LayoutManager.LastSize
            If LayoutManager.HasLocation Then
                ' Manual start position lets the stored location take effect instead of a computed
                ' one.
                Me.StartPosition = FormStartPosition.Manual
                Me.Location = LayoutManager.LastLocation
            End If
        End If
    End Sub
    Private Sub BtnCorsi_Click(sender As Object, e As EventArgs) Handles BtnCorsi.Click
        LayoutManager.Salva(Me)
        My.Computer.Audio.Stop()
        FrmPresentaCorsi.Show()
        Me.Hide()


    End Sub

    Private Sub FrmInizioAnno_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        Me.StartPosition = FormStartPosition.CenterScreen
        'Musica di sottofondo
        My.Computer.Audio.Play(My.Resources.avventura, AudioPlayMode.Background)
    End Sub


End Class
