<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmPresentaCorsi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPresentaCorsi))
        contenitore1 = New TableLayoutPanel()
        BtnMathMagic = New Button()
        LblInfo = New Label()
        MenuStrip1 = New MenuStrip()
        ISTRUZIONIDUSOToolStripMenuItem = New ToolStripMenuItem()
        ATTIVAAIUTOLETTURAToolStripMenuItem = New ToolStripMenuItem()
        PROGETTOToolStripMenuItem = New ToolStripMenuItem()
        INFOPROGRAMMAToolStripMenuItem = New ToolStripMenuItem()
        ESCIToolStripMenuItem = New ToolStripMenuItem()
        TableLayoutPanel1 = New TableLayoutPanel()
        BtnMente = New Button()
        BtnTeletrasporto = New Button()
        PicLogoMente = New PictureBox()
        PicLogoTeletrasporto = New PictureBox()
        BtnFuturo = New Button()
        PicLogoFuturo = New PictureBox()
        BtnPiante = New Button()
        PicLogoVolo = New PictureBox()
        BtnAnimali = New Button()
        PicLogoAnimali = New PictureBox()
        BtnIncantesimi = New Button()
        PicLogoIncantesimi = New PictureBox()
        PicLogoPozioni = New PictureBox()
        BtnPozioni = New Button()
        PicLogoPiante = New PictureBox()
        BtnVolo = New Button()
        BtnCartella = New Button()
        BtnReset = New Button()
        contenitore1.SuspendLayout()
        MenuStrip1.SuspendLayout()
        TableLayoutPanel1.SuspendLayout()
        CType(PicLogoMente, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicLogoTeletrasporto, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicLogoFuturo, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicLogoVolo, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicLogoAnimali, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicLogoIncantesimi, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicLogoPozioni, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicLogoPiante, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' contenitore1
        ' 
        contenitore1.BackColor = Color.Transparent
        contenitore1.ColumnCount = 3
        contenitore1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 5F))
        contenitore1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 90F))
        contenitore1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 5F))
        contenitore1.Controls.Add(BtnMathMagic, 0, 3)
        contenitore1.Controls.Add(LblInfo, 1, 1)
        contenitore1.Controls.Add(MenuStrip1, 0, 0)
        contenitore1.Controls.Add(TableLayoutPanel1, 1, 2)
        contenitore1.Controls.Add(BtnCartella, 0, 1)
        contenitore1.Controls.Add(BtnReset, 2, 1)
        contenitore1.Dock = DockStyle.Fill
        contenitore1.Location = New Point(0, 0)
        contenitore1.Name = "contenitore1"
        contenitore1.RowCount = 5
        contenitore1.RowStyles.Add(New RowStyle())
        contenitore1.RowStyles.Add(New RowStyle())
        contenitore1.RowStyles.Add(New RowStyle(SizeType.Percent, 92.78351F))
        contenitore1.RowStyles.Add(New RowStyle(SizeType.Percent, 7.216495F))
        contenitore1.RowStyles.Add(New RowStyle(SizeType.Absolute, 20F))
        contenitore1.Size = New Size(1008, 729)
        contenitore1.TabIndex = 0
        ' 
        ' BtnMathMagic
        ' 
        BtnMathMagic.AutoSize = True
        BtnMathMagic.BackColor = Color.FromArgb(CByte(192), CByte(64), CByte(0))
        contenitore1.SetColumnSpan(BtnMathMagic, 3)
        BtnMathMagic.Cursor = Cursors.Hand
        BtnMathMagic.Dock = DockStyle.Fill
        BtnMathMagic.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnMathMagic.ForeColor = Color.White
        BtnMathMagic.Location = New Point(3, 667)
        BtnMathMagic.Name = "BtnMathMagic"
        BtnMathMagic.Size = New Size(1002, 38)
        BtnMathMagic.TabIndex = 18
        BtnMathMagic.Text = "SE NON HAI ANCORA PROCURATO I MATERIALI SCOLASTICI NECESSARI, SCARICA IL PROGRAMMA-INTRO."
        BtnMathMagic.UseVisualStyleBackColor = False
        ' 
        ' LblInfo
        ' 
        LblInfo.AccessibleRole = AccessibleRole.Grip
        LblInfo.Anchor = AnchorStyles.None
        LblInfo.BackColor = Color.PeachPuff
        LblInfo.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblInfo.Location = New Point(54, 32)
        LblInfo.Name = "LblInfo"
        LblInfo.Padding = New Padding(3)
        LblInfo.Size = New Size(899, 46)
        LblInfo.TabIndex = 3
        LblInfo.Text = "DOPO AVER LETTO LE ISTRUZIONI D'USO, CLICCA SULL'IMMAGINE PER VEDERE LA PRESENTAZIONE DEL CORSO E SUL PULSANTE PER AVVIARLO, SE È GIÀ DISPONIBILE. " & vbCrLf & vbCrLf & " "
        LblInfo.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.BackColor = Color.FromArgb(CByte(192), CByte(64), CByte(0))
        contenitore1.SetColumnSpan(MenuStrip1, 3)
        MenuStrip1.ImageScalingSize = New Size(20, 20)
        MenuStrip1.Items.AddRange(New ToolStripItem() {ISTRUZIONIDUSOToolStripMenuItem, ATTIVAAIUTOLETTURAToolStripMenuItem, PROGETTOToolStripMenuItem, INFOPROGRAMMAToolStripMenuItem, ESCIToolStripMenuItem})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(1008, 24)
        MenuStrip1.TabIndex = 4
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' ISTRUZIONIDUSOToolStripMenuItem
        ' 
        ISTRUZIONIDUSOToolStripMenuItem.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        ISTRUZIONIDUSOToolStripMenuItem.ForeColor = Color.White
        ISTRUZIONIDUSOToolStripMenuItem.Name = "ISTRUZIONIDUSOToolStripMenuItem"
        ISTRUZIONIDUSOToolStripMenuItem.Size = New Size(136, 20)
        ISTRUZIONIDUSOToolStripMenuItem.Text = "ISTRUZIONI D'USO"
        ' 
        ' ATTIVAAIUTOLETTURAToolStripMenuItem
        ' 
        ATTIVAAIUTOLETTURAToolStripMenuItem.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        ATTIVAAIUTOLETTURAToolStripMenuItem.ForeColor = Color.White
        ATTIVAAIUTOLETTURAToolStripMenuItem.Name = "ATTIVAAIUTOLETTURAToolStripMenuItem"
        ATTIVAAIUTOLETTURAToolStripMenuItem.Size = New Size(171, 20)
        ATTIVAAIUTOLETTURAToolStripMenuItem.Text = "ATTIVA AIUTO LETTURA"
        ' 
        ' PROGETTOToolStripMenuItem
        ' 
        PROGETTOToolStripMenuItem.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        PROGETTOToolStripMenuItem.ForeColor = Color.White
        PROGETTOToolStripMenuItem.Name = "PROGETTOToolStripMenuItem"
        PROGETTOToolStripMenuItem.Size = New Size(229, 20)
        PROGETTOToolStripMenuItem.Text = "PROGETTO EVNEVEX"
        ' 
        ' INFOPROGRAMMAToolStripMenuItem
        ' 
        INFOPROGRAMMAToolStripMenuItem.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        INFOPROGRAMMAToolStripMenuItem.ForeColor = Color.White
        INFOPROGRAMMAToolStripMenuItem.Name = "INFOPROGRAMMAToolStripMenuItem"
        INFOPROGRAMMAToolStripMenuItem.Size = New Size(141, 20)
        INFOPROGRAMMAToolStripMenuItem.Text = "INFO PROGRAMMA"
        ' 
        ' ESCIToolStripMenuItem
        ' 
        ESCIToolStripMenuItem.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        ESCIToolStripMenuItem.ForeColor = Color.White
        ESCIToolStripMenuItem.Name = "ESCIToolStripMenuItem"
        ESCIToolStripMenuItem.Size = New Size(49, 20)
        ESCIToolStripMenuItem.Text = "ESCI"
        ' 
        ' TableLayoutPanel1
        ' 
        TableLayoutPanel1.ColumnCount = 4
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25F))
        TableLayoutPanel1.Controls.Add(BtnMente, 3, 3)
        TableLayoutPanel1.Controls.Add(BtnTeletrasporto, 2, 3)
        TableLayoutPanel1.Controls.Add(PicLogoMente, 3, 2)
        TableLayoutPanel1.Controls.Add(PicLogoTeletrasporto, 2, 2)
        TableLayoutPanel1.Controls.Add(BtnFuturo, 1, 3)
        TableLayoutPanel1.Controls.Add(PicLogoFuturo, 1, 2)
        TableLayoutPanel1.Controls.Add(BtnPiante, 3, 1)
        TableLayoutPanel1.Controls.Add(PicLogoVolo, 0, 2)
        TableLayoutPanel1.Controls.Add(BtnAnimali, 2, 1)
        TableLayoutPanel1.Controls.Add(PicLogoAnimali, 2, 0)
        TableLayoutPanel1.Controls.Add(BtnIncantesimi, 1, 1)
        TableLayoutPanel1.Controls.Add(PicLogoIncantesimi, 1, 0)
        TableLayoutPanel1.Controls.Add(PicLogoPozioni, 0, 0)
        TableLayoutPanel1.Controls.Add(BtnPozioni, 0, 1)
        TableLayoutPanel1.Controls.Add(PicLogoPiante, 3, 0)
        TableLayoutPanel1.Controls.Add(BtnVolo, 0, 3)
        TableLayoutPanel1.Dock = DockStyle.Fill
        TableLayoutPanel1.Location = New Point(53, 90)
        TableLayoutPanel1.Name = "TableLayoutPanel1"
        TableLayoutPanel1.RowCount = 5
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 35F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 15F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 35F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 15F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 5F))
        TableLayoutPanel1.Size = New Size(901, 571)
        TableLayoutPanel1.TabIndex = 5
        ' 
        ' BtnMente
        ' 
        BtnMente.Anchor = AnchorStyles.None
        BtnMente.BackColor = Color.FromArgb(CByte(255), CByte(199), CByte(149))
        BtnMente.Cursor = Cursors.Hand
        BtnMente.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnMente.ForeColor = Color.Black
        BtnMente.Location = New Point(693, 487)
        BtnMente.Name = "BtnMente"
        BtnMente.Size = New Size(190, 70)
        BtnMente.TabIndex = 17
        BtnMente.Tag = "Corso Poteri Mentali"
        BtnMente.Text = "Avvia il corso POTERI MENTALI"
        BtnMente.UseVisualStyleBackColor = False
        ' 
        ' BtnTeletrasporto
        ' 
        BtnTeletrasporto.Anchor = AnchorStyles.None
        BtnTeletrasporto.BackColor = Color.FromArgb(CByte(255), CByte(199), CByte(149))
        BtnTeletrasporto.Cursor = Cursors.Hand
        BtnTeletrasporto.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnTeletrasporto.Location = New Point(467, 487)
        BtnTeletrasporto.Name = "BtnTeletrasporto"
        BtnTeletrasporto.Size = New Size(190, 70)
        BtnTeletrasporto.TabIndex = 16
        BtnTeletrasporto.Tag = "Corso Teletrasporto"
        BtnTeletrasporto.Text = "Avvia il corso TELETRASPORTO"
        BtnTeletrasporto.UseVisualStyleBackColor = False
        ' 
        ' PicLogoMente
        ' 
        PicLogoMente.BackgroundImage = My.Resources.Resources.logo_mente
        PicLogoMente.BackgroundImageLayout = ImageLayout.Zoom
        PicLogoMente.BorderStyle = BorderStyle.Fixed3D
        PicLogoMente.Cursor = Cursors.Hand
        PicLogoMente.Dock = DockStyle.Fill
        PicLogoMente.Location = New Point(678, 285)
        PicLogoMente.Name = "PicLogoMente"
        PicLogoMente.Size = New Size(220, 192)
        PicLogoMente.TabIndex = 15
        PicLogoMente.TabStop = False
        ' 
        ' PicLogoTeletrasporto
        ' 
        PicLogoTeletrasporto.BackgroundImage = My.Resources.Resources.logo_teletrasporto
        PicLogoTeletrasporto.BackgroundImageLayout = ImageLayout.Zoom
        PicLogoTeletrasporto.BorderStyle = BorderStyle.Fixed3D
        PicLogoTeletrasporto.Cursor = Cursors.Hand
        PicLogoTeletrasporto.Dock = DockStyle.Fill
        PicLogoTeletrasporto.Location = New Point(453, 285)
        PicLogoTeletrasporto.Name = "PicLogoTeletrasporto"
        PicLogoTeletrasporto.Size = New Size(219, 192)
        PicLogoTeletrasporto.TabIndex = 14
        PicLogoTeletrasporto.TabStop = False
        ' 
        ' BtnFuturo
        ' 
        BtnFuturo.Anchor = AnchorStyles.None
        BtnFuturo.BackColor = Color.FromArgb(CByte(255), CByte(199), CByte(149))
        BtnFuturo.Cursor = Cursors.Hand
        BtnFuturo.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnFuturo.Location = New Point(242, 487)
        BtnFuturo.Name = "BtnFuturo"
        BtnFuturo.Size = New Size(190, 70)
        BtnFuturo.TabIndex = 13
        BtnFuturo.Tag = "Corso Prevedi Futuro"
        BtnFuturo.Text = "Avvia il corso PREVEDI IL FUTURO"
        BtnFuturo.UseVisualStyleBackColor = False
        ' 
        ' PicLogoFuturo
        ' 
        PicLogoFuturo.BackgroundImage = My.Resources.Resources.logo_futuro
        PicLogoFuturo.BackgroundImageLayout = ImageLayout.Zoom
        PicLogoFuturo.BorderStyle = BorderStyle.Fixed3D
        PicLogoFuturo.Cursor = Cursors.Hand
        PicLogoFuturo.Dock = DockStyle.Fill
        PicLogoFuturo.Location = New Point(228, 285)
        PicLogoFuturo.Name = "PicLogoFuturo"
        PicLogoFuturo.Size = New Size(219, 192)
        PicLogoFuturo.TabIndex = 12
        PicLogoFuturo.TabStop = False
        ' 
        ' BtnPiante
        ' 
        BtnPiante.Anchor = AnchorStyles.None
        BtnPiante.BackColor = Color.FromArgb(CByte(255), CByte(199), CByte(149))
        BtnPiante.Cursor = Cursors.Hand
        BtnPiante.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnPiante.Location = New Point(693, 205)
        BtnPiante.Name = "BtnPiante"
        BtnPiante.Size = New Size(190, 70)
        BtnPiante.TabIndex = 11
        BtnPiante.Tag = "Corso Piante Magiche"
        BtnPiante.Text = "Avvia il corso PIANTE MAGICHE"
        BtnPiante.UseVisualStyleBackColor = False
        ' 
        ' PicLogoVolo
        ' 
        PicLogoVolo.BackgroundImage = My.Resources.Resources.logo_volo
        PicLogoVolo.BackgroundImageLayout = ImageLayout.Zoom
        PicLogoVolo.BorderStyle = BorderStyle.Fixed3D
        PicLogoVolo.Cursor = Cursors.Hand
        PicLogoVolo.Dock = DockStyle.Fill
        PicLogoVolo.Location = New Point(3, 285)
        PicLogoVolo.Name = "PicLogoVolo"
        PicLogoVolo.Size = New Size(219, 192)
        PicLogoVolo.TabIndex = 9
        PicLogoVolo.TabStop = False
        ' 
        ' BtnAnimali
        ' 
        BtnAnimali.Anchor = AnchorStyles.None
        BtnAnimali.BackColor = Color.FromArgb(CByte(255), CByte(199), CByte(149))
        BtnAnimali.Cursor = Cursors.Hand
        BtnAnimali.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnAnimali.Location = New Point(467, 205)
        BtnAnimali.Name = "BtnAnimali"
        BtnAnimali.Size = New Size(190, 70)
        BtnAnimali.TabIndex = 5
        BtnAnimali.Tag = "Corso Animali Magici"
        BtnAnimali.Text = "Avvia il corso ADDESTRAMENTO  ANIMALI MAGICI"
        BtnAnimali.UseVisualStyleBackColor = False
        ' 
        ' PicLogoAnimali
        ' 
        PicLogoAnimali.BackgroundImage = My.Resources.Resources.logo_animali
        PicLogoAnimali.BackgroundImageLayout = ImageLayout.Zoom
        PicLogoAnimali.BorderStyle = BorderStyle.Fixed3D
        PicLogoAnimali.Cursor = Cursors.Hand
        PicLogoAnimali.Dock = DockStyle.Fill
        PicLogoAnimali.Location = New Point(453, 3)
        PicLogoAnimali.Name = "PicLogoAnimali"
        PicLogoAnimali.Size = New Size(219, 192)
        PicLogoAnimali.TabIndex = 4
        PicLogoAnimali.TabStop = False
        ' 
        ' BtnIncantesimi
        ' 
        BtnIncantesimi.Anchor = AnchorStyles.None
        BtnIncantesimi.BackColor = Color.FromArgb(CByte(255), CByte(199), CByte(149))
        BtnIncantesimi.Cursor = Cursors.Hand
        BtnIncantesimi.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnIncantesimi.Location = New Point(242, 205)
        BtnIncantesimi.Name = "BtnIncantesimi"
        BtnIncantesimi.Size = New Size(190, 70)
        BtnIncantesimi.TabIndex = 3
        BtnIncantesimi.Tag = "Corso Incantesimi"
        BtnIncantesimi.Text = "Avvia il corso" & vbCrLf & "INCANTESIMI"
        BtnIncantesimi.UseVisualStyleBackColor = False
        ' 
        ' PicLogoIncantesimi
        ' 
        PicLogoIncantesimi.BackgroundImage = My.Resources.Resources.logo_incantesimi
        PicLogoIncantesimi.BackgroundImageLayout = ImageLayout.Zoom
        PicLogoIncantesimi.BorderStyle = BorderStyle.Fixed3D
        PicLogoIncantesimi.Cursor = Cursors.Hand
        PicLogoIncantesimi.Dock = DockStyle.Fill
        PicLogoIncantesimi.Location = New Point(228, 3)
        PicLogoIncantesimi.Name = "PicLogoIncantesimi"
        PicLogoIncantesimi.Size = New Size(219, 192)
        PicLogoIncantesimi.TabIndex = 2
        PicLogoIncantesimi.TabStop = False
        ' 
        ' PicLogoPozioni
        ' 
        PicLogoPozioni.BackgroundImage = My.Resources.Resources.logo_pozioni
        PicLogoPozioni.BackgroundImageLayout = ImageLayout.Zoom
        PicLogoPozioni.BorderStyle = BorderStyle.Fixed3D
        PicLogoPozioni.Cursor = Cursors.Hand
        PicLogoPozioni.Dock = DockStyle.Fill
        PicLogoPozioni.Location = New Point(3, 3)
        PicLogoPozioni.Name = "PicLogoPozioni"
        PicLogoPozioni.Size = New Size(219, 192)
        PicLogoPozioni.TabIndex = 0
        PicLogoPozioni.TabStop = False
        ' 
        ' BtnPozioni
        ' 
        BtnPozioni.Anchor = AnchorStyles.None
        BtnPozioni.BackColor = Color.FromArgb(CByte(255), CByte(199), CByte(149))
        BtnPozioni.BackgroundImageLayout = ImageLayout.Zoom
        BtnPozioni.Cursor = Cursors.Hand
        BtnPozioni.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnPozioni.ForeColor = Color.Black
        BtnPozioni.Location = New Point(17, 205)
        BtnPozioni.Name = "BtnPozioni"
        BtnPozioni.Size = New Size(190, 70)
        BtnPozioni.TabIndex = 1
        BtnPozioni.Tag = "Corso Pozioni Magiche"
        BtnPozioni.Text = "Avvia il corso" & vbCrLf & " POZIONI MAGICHE"
        BtnPozioni.UseVisualStyleBackColor = False
        ' 
        ' PicLogoPiante
        ' 
        PicLogoPiante.BackgroundImage = My.Resources.Resources.logo_piantei
        PicLogoPiante.BackgroundImageLayout = ImageLayout.Zoom
        PicLogoPiante.BorderStyle = BorderStyle.Fixed3D
        PicLogoPiante.Cursor = Cursors.Hand
        PicLogoPiante.Dock = DockStyle.Fill
        PicLogoPiante.Location = New Point(678, 3)
        PicLogoPiante.Name = "PicLogoPiante"
        PicLogoPiante.Size = New Size(220, 192)
        PicLogoPiante.TabIndex = 8
        PicLogoPiante.TabStop = False
        ' 
        ' BtnVolo
        ' 
        BtnVolo.Anchor = AnchorStyles.None
        BtnVolo.BackColor = Color.FromArgb(CByte(255), CByte(199), CByte(149))
        BtnVolo.Cursor = Cursors.Hand
        BtnVolo.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnVolo.Location = New Point(17, 487)
        BtnVolo.Name = "BtnVolo"
        BtnVolo.Size = New Size(190, 70)
        BtnVolo.TabIndex = 7
        BtnVolo.Tag = "Corso Volo Scopa"
        BtnVolo.Text = "Avvia il corso VOLO SULLA SCOPA"
        BtnVolo.UseVisualStyleBackColor = False
        ' 
        ' BtnCartella
        ' 
        BtnCartella.BackColor = Color.PeachPuff
        BtnCartella.BackgroundImage = My.Resources.Resources.cartella
        BtnCartella.BackgroundImageLayout = ImageLayout.Zoom
        BtnCartella.Cursor = Cursors.Hand
        BtnCartella.Dock = DockStyle.Fill
        BtnCartella.Location = New Point(3, 27)
        BtnCartella.Name = "BtnCartella"
        BtnCartella.Size = New Size(44, 57)
        BtnCartella.TabIndex = 18
        BtnCartella.UseVisualStyleBackColor = False
        ' 
        ' BtnReset
        ' 
        BtnReset.BackColor = Color.PeachPuff
        BtnReset.BackgroundImage = My.Resources.Resources.reset
        BtnReset.BackgroundImageLayout = ImageLayout.Zoom
        BtnReset.Cursor = Cursors.Hand
        BtnReset.Dock = DockStyle.Fill
        BtnReset.Location = New Point(960, 27)
        BtnReset.Name = "BtnReset"
        BtnReset.Size = New Size(45, 57)
        BtnReset.TabIndex = 19
        BtnReset.UseVisualStyleBackColor = False
        ' 
        ' FrmPresentaCorsi
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.FromArgb(CByte(223), CByte(172), CByte(228))
        BackgroundImage = My.Resources.Resources.sfondo_beige_oro2
        ClientSize = New Size(1008, 729)
        Controls.Add(contenitore1)
        DoubleBuffered = True
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MainMenuStrip = MenuStrip1
        MinimumSize = New Size(1024, 766)
        Name = "FrmPresentaCorsi"
        StartPosition = FormStartPosition.CenterScreen
        Text = "CORSI EVNEVEX"
        contenitore1.ResumeLayout(False)
        contenitore1.PerformLayout()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        TableLayoutPanel1.ResumeLayout(False)
        CType(PicLogoMente, ComponentModel.ISupportInitialize).EndInit()
        CType(PicLogoTeletrasporto, ComponentModel.ISupportInitialize).EndInit()
        CType(PicLogoFuturo, ComponentModel.ISupportInitialize).EndInit()
        CType(PicLogoVolo, ComponentModel.ISupportInitialize).EndInit()
        CType(PicLogoAnimali, ComponentModel.ISupportInitialize).EndInit()
        CType(PicLogoIncantesimi, ComponentModel.ISupportInitialize).EndInit()
        CType(PicLogoPozioni, ComponentModel.ISupportInitialize).EndInit()
        CType(PicLogoPiante, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub
    Friend WithEvents contenitore1 As TableLayoutPanel
    Friend WithEvents LblInfo As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ATTIVAAIUTOLETTURAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PROGETTOToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ESCIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents PicLogoPozioni As PictureBox
    Friend WithEvents BtnPozioni As Button
    Friend WithEvents PicLogoIncantesimi As PictureBox
    Friend WithEvents PicLogoAnimali As PictureBox
    Friend WithEvents BtnIncantesimi As Button
    Friend WithEvents BtnAnimali As Button
    Friend WithEvents BtnVolo As Button
    Friend WithEvents PicLogoPiante As PictureBox
    Friend WithEvents PicLogoVolo As PictureBox
    Friend WithEvents PicLogoFuturo As PictureBox
    Friend WithEvents BtnPiante As Button
    Friend WithEvents PicLogoTeletrasporto As PictureBox
    Friend WithEvents BtnFuturo As Button
    Friend WithEvents BtnMente As Button
    Friend WithEvents BtnTeletrasporto As Button
    Friend WithEvents PicLogoMente As PictureBox
    Friend WithEvents BtnMathMagic As Button
    Friend WithEvents BtnCartella As Button
    Friend WithEvents BtnReset As Button
    Friend WithEvents INFOPROGRAMMAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ISTRUZIONIDUSOToolStripMenuItem As ToolStripMenuItem
End Class
