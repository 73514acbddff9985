Public Class FrmPresentazione1
    ' Nomi e loghi dei corsi nell'ordine di Arraypicture in FrmPresentaCorsi (numerocorso 1 ... 8).
    Private ReadOnly NomiCorsi As String() = {"POZIONI MAGICHE", "INCANTESIMI", "ADDESTRAMENTO ANIMALI MAGICI", "PIANTE MAGICHE", "VOLO SULLA SCOPA", "PREVEDI IL FUTURO", "TELETRASPORTO", "POTERI MENTALI"}
    Private ReadOnly LoghiCorsi As Image() = {My.Resources.logo_pozioni, My.Resources.logo_incantesimi, My.Resources.logo_animali, My.Resources.logo_piantei, My.Resources.logo_volo, My.Resources.logo_futuro, My.Resources.logo_teletrasporto, My.Resources.logo_mente}

    Private Sub Form_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' La finestra viene riusata e Load avviene una volta sola: il corso si legge a ogni apertura.
        If Me.Visible Then
            LblCorso.Text = NomiCorsi(numerocorso - 1)
            PicLogo.BackgroundImage = LoghiCorsi(numerocorso - 1)
        End If
    End Sub

    Private Sub BtnTorna_Click(sender As Object, e As EventArgs) Handles BtnTorna.Click
        Me.Close()
    End Sub

End Class
