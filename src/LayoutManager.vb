''' <summary>
''' Passa la disposizione della finestra (stato, dimensioni, posizione) da una schermata all'altra.
''' </summary>
Module LayoutManager
    ' Entrambe le schermate si aprono massimizzate.
    Public LastState As FormWindowState = FormWindowState.Maximized
    Public LastSize As Size
    Public LastLocation As Point
    Public HasLocation As Boolean

    ' Registra lo stato della finestra e, se è normale, anche dimensioni e posizione.
    Public Sub Salva(form As Form)
        LastState = form.WindowState
        If LastState = FormWindowState.Normal Then
            LastSize = form.Size
            LastLocation = form.Location
            HasLocation = True
        End If
    End Sub
End Module
