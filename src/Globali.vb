Module Globali
    ' Corso scelto cliccando la sua immagine (1 = Pozioni ... 8 = Mente), letto da FrmPresentazione1.
    Public numerocorso As Integer
    ' Aiuto alla lettura attivo o no.
    Public aiutolettura As Boolean
End Module
