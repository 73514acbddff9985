<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmPresentazione1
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
        TableLayoutPanel1 = New TableLayoutPanel()
        LblCorso = New Label()
        PicLogo = New PictureBox()
        BtnTorna = New Button()
        TableLayoutPanel1.SuspendLayout()
        CType(PicLogo, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' TableLayoutPanel1
        ' 
        TableLayoutPanel1.BackColor = Color.Transparent
        TableLayoutPanel1.ColumnCount = 1
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100F))
        TableLayoutPanel1.Controls.Add(LblCorso, 0, 0)
        TableLayoutPanel1.Controls.Add(PicLogo, 0, 1)
        TableLayoutPanel1.Controls.Add(BtnTorna, 0, 2)
        TableLayoutPanel1.Dock = DockStyle.Fill
        TableLayoutPanel1.Location = New Point(0, 0)
        TableLayoutPanel1.Name = "TableLayoutPanel1"
        TableLayoutPanel1.RowCount = 3
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 15F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 65F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 20F))
        TableLayoutPanel1.Size = New Size(784, 561)
        TableLayoutPanel1.TabIndex = 0
        ' 
        ' LblCorso
        ' 
        LblCorso.Dock = DockStyle.Fill
        LblCorso.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblCorso.Location = New Point(3, 0)
        LblCorso.Name = "LblCorso"
        LblCorso.Size = New Size(778, 84)
        LblCorso.TabIndex = 0
        LblCorso.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' PicLogo
        ' 
        PicLogo.BackgroundImageLayout = ImageLayout.Zoom
        PicLogo.BorderStyle = BorderStyle.Fixed3D
        PicLogo.Dock = DockStyle.Fill
        PicLogo.Location = New Point(3, 87)
        PicLogo.Name = "PicLogo"
        PicLogo.Size = New Size(778, 358)
        PicLogo.TabIndex = 1
        PicLogo.TabStop = False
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
        BtnTorna.TabIndex = 2
        BtnTorna.UseVisualStyleBackColor = False
        ' 
        ' FrmPresentazione1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = SystemColors.GradientActiveCaption
        ClientSize = New Size(784, 561)
        Controls.Add(TableLayoutPanel1)
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        Name = "FrmPresentazione1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Presentazione del corso"
        TableLayoutPanel1.ResumeLayout(False)
        CType(PicLogo, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents LblCorso As Label
    Friend WithEvents PicLogo As PictureBox
    Friend WithEvents BtnTorna As Button
End Class
