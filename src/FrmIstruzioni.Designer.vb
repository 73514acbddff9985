<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmIstruzioni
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmIstruzioni))
        TableLayoutPanel1 = New TableLayoutPanel()
        LblIstruzioni = New Label()
        BtnTorna = New Button()
        TableLayoutPanel1.SuspendLayout()
        SuspendLayout()
        ' 
        ' TableLayoutPanel1
        ' 
        TableLayoutPanel1.BackColor = Color.Transparent
        TableLayoutPanel1.ColumnCount = 1
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 20F))
        TableLayoutPanel1.Controls.Add(LblIstruzioni, 0, 0)
        TableLayoutPanel1.Controls.Add(BtnTorna, 0, 1)
        TableLayoutPanel1.Dock = DockStyle.Fill
        TableLayoutPanel1.Location = New Point(0, 0)
        TableLayoutPanel1.Name = "TableLayoutPanel1"
        TableLayoutPanel1.RowCount = 2
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 80F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 20F))
        TableLayoutPanel1.Size = New Size(784, 561)
        TableLayoutPanel1.TabIndex = 0
        ' 
        ' LblIstruzioni
        ' 
        LblIstruzioni.Anchor = AnchorStyles.None
        LblIstruzioni.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblIstruzioni.Location = New Point(52, 0)
        LblIstruzioni.Name = "LblIstruzioni"
        LblIstruzioni.Size = New Size(680, 448)
        LblIstruzioni.TabIndex = 0
        LblIstruzioni.Text = resources.GetString("LblIstruzioni.Text")
        LblIstruzioni.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' BtnTorna
        ' 
        BtnTorna.Anchor = AnchorStyles.None
        BtnTorna.BackColor = SystemColors.GradientActiveCaption
        BtnTorna.BackgroundImage = My.Resources.Resources.pulsante
        BtnTorna.BackgroundImageLayout = ImageLayout.Zoom
        BtnTorna.Cursor = Cursors.Hand
        BtnTorna.Location = New Point(347, 459)
        BtnTorna.Name = "BtnTorna"
        BtnTorna.Size = New Size(90, 90)
        BtnTorna.TabIndex = 1
        BtnTorna.UseVisualStyleBackColor = False
        ' 
        ' FrmIstruzioni
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = SystemColors.GradientActiveCaption
        ClientSize = New Size(784, 561)
        Controls.Add(TableLayoutPanel1)
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        Name = "FrmIstruzioni"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Istruzioni per l'uso del Programma Indice"
        TableLayoutPanel1.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents LblIstruzioni As Label
    Friend WithEvents BtnTorna As Button
End Class
