<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmInizioAnno
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInizioAnno))
        LblIntro = New Label()
        BtnCorsi = New Button()
        SuspendLayout()
        ' 
        ' LblIntro
        ' 
        LblIntro.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        LblIntro.BackColor = SystemColors.ActiveCaption
        LblIntro.Font = New Font("Arial", 12.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblIntro.Location = New Point(-1, 0)
        LblIntro.Name = "LblIntro"
        LblIntro.Size = New Size(1010, 50)
        LblIntro.TabIndex = 1
        LblIntro.Text = "STAI PER VIVERE UNA FANTASTICA AVVENTURA NELLA SCUOLA DI MATEMAGIA PIÙ FAMOSA AL MONDO! " & vbCrLf & "SCEGLI IL CORSO CHE VUOI FREQUENTARE!"
        LblIntro.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' BtnCorsi
        ' 
        BtnCorsi.Anchor = AnchorStyles.None
        BtnCorsi.BackColor = SystemColors.ActiveCaption
        BtnCorsi.Cursor = Cursors.Hand
        BtnCorsi.Font = New Font("Arial", 12.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnCorsi.Location = New Point(405, 296)
        BtnCorsi.Name = "BtnCorsi"
        BtnCorsi.Size = New Size(208, 59)
        BtnCorsi.TabIndex = 2
        BtnCorsi.Text = "PRESENTAZIONE CORSI"
        BtnCorsi.UseVisualStyleBackColor = False
        ' 
        ' FrmInizioAnno
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = SystemColors.ActiveCaption
        BackgroundImage = My.Resources.Resources.sfondo_benvenuti
        BackgroundImageLayout = ImageLayout.Zoom
        ClientSize = New Size(1008, 729)
        Controls.Add(BtnCorsi)
        Controls.Add(LblIntro)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MinimumSize = New Size(1024, 768)
        Name = "FrmInizioAnno"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Benvenute, nuove allieve! Benvenuti, nuovi allievi!"
        ResumeLayout(False)
    End Sub

    Friend WithEvents LblIntro As Label
    Friend WithEvents BtnCorsi As Button
End Class
