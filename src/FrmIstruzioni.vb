''' <summary>
''' An instructions window opened centred at normal size; both the back button and closing the
''' window bring FrmPresentaCorsi back into view.
''' </summary>
Public Class FrmIstruzioni
    Public Sub FrmIstruzioni_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Normal
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    Private Sub btntorna_Click(sender As Object, e As EventArgs) Handles BtnTorna.Click
        FrmPresentaCorsi.Show()
        Me.Close()
    End Sub

    Private Sub Form_closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        FrmPresentaCorsi.Show()
        Me.Hide()
    End Sub

End Class
