<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMFinestra
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMFinestra))
        Me.PICTesta = New System.Windows.Forms.PictureBox()
        Me.PICCoda = New System.Windows.Forms.PictureBox()
        Me.LBLPunteggio = New System.Windows.Forms.Label()
        Me.Tempo = New System.Windows.Forms.Timer(Me.components)
        Me.PICMuroAlto = New System.Windows.Forms.PictureBox()
        Me.PICMuroSinistra = New System.Windows.Forms.PictureBox()
        Me.PICMuroBasso = New System.Windows.Forms.PictureBox()
        Me.PICMuroDestra = New System.Windows.Forms.PictureBox()
        Me.PICOpzioni = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMDNuovaPartita = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMDOpzioni = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMDEsci = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMDCrediti = New System.Windows.Forms.ToolStripMenuItem()
        Me.PICSopraMuro = New System.Windows.Forms.PictureBox()
        Me.PICSfondo = New System.Windows.Forms.PictureBox()
        Me.LBLPausa = New System.Windows.Forms.Label()
        Me.PTESTAD = New System.Windows.Forms.PictureBox()
        Me.PTESTAS = New System.Windows.Forms.PictureBox()
        Me.PTESTAA = New System.Windows.Forms.PictureBox()
        Me.PTESTAB = New System.Windows.Forms.PictureBox()
        Me.PCODAD = New System.Windows.Forms.PictureBox()
        Me.PCODAS = New System.Windows.Forms.PictureBox()
        Me.PCODAA = New System.Windows.Forms.PictureBox()
        Me.PCODAB = New System.Windows.Forms.PictureBox()
        Me.PCORPOD = New System.Windows.Forms.PictureBox()
        Me.PCORPOS = New System.Windows.Forms.PictureBox()
        Me.PCORPOA = New System.Windows.Forms.PictureBox()
        Me.PCORPOB = New System.Windows.Forms.PictureBox()
        Me.PCURVA5 = New System.Windows.Forms.PictureBox()
        Me.PCURVA6 = New System.Windows.Forms.PictureBox()
        Me.PCURVA7 = New System.Windows.Forms.PictureBox()
        Me.PCURVA8 = New System.Windows.Forms.PictureBox()
        Me.PMUROVERTICALE = New System.Windows.Forms.PictureBox()
        Me.PMUROORIZZONTALE = New System.Windows.Forms.PictureBox()
        Me.PERBA = New System.Windows.Forms.PictureBox()
        Me.PPUNTO = New System.Windows.Forms.PictureBox()
        Me.PSFONDONORMALE = New System.Windows.Forms.PictureBox()
        Me.PSFONDOSCRITTA = New System.Windows.Forms.PictureBox()
        Me.PSNAKE = New System.Windows.Forms.PictureBox()
        Me.PSFONDOFIUME = New System.Windows.Forms.PictureBox()
        Me.PSFONDOLABIRINTO = New System.Windows.Forms.PictureBox()
        Me.TastiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PICTesta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PICCoda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PICMuroAlto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PICMuroSinistra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PICMuroBasso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PICMuroDestra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PICOpzioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PICSopraMuro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PICSfondo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTESTAD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTESTAS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTESTAA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTESTAB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCODAD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCODAS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCODAA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCODAB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCORPOD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCORPOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCORPOA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCORPOB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCURVA5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCURVA6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCURVA7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCURVA8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PMUROVERTICALE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PMUROORIZZONTALE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PERBA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PPUNTO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSFONDONORMALE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSFONDOSCRITTA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSNAKE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSFONDOFIUME, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSFONDOLABIRINTO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PICTesta
        '
        Me.PICTesta.BackColor = System.Drawing.Color.Transparent
        Me.PICTesta.Location = New System.Drawing.Point(90, 70)
        Me.PICTesta.Name = "PICTesta"
        Me.PICTesta.Size = New System.Drawing.Size(10, 10)
        Me.PICTesta.TabIndex = 0
        Me.PICTesta.TabStop = False
        '
        'PICCoda
        '
        Me.PICCoda.BackColor = System.Drawing.Color.Transparent
        Me.PICCoda.Location = New System.Drawing.Point(10, 70)
        Me.PICCoda.Name = "PICCoda"
        Me.PICCoda.Size = New System.Drawing.Size(10, 10)
        Me.PICCoda.TabIndex = 1
        Me.PICCoda.TabStop = False
        '
        'LBLPunteggio
        '
        Me.LBLPunteggio.AutoSize = True
        Me.LBLPunteggio.BackColor = System.Drawing.Color.Black
        Me.LBLPunteggio.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLPunteggio.ForeColor = System.Drawing.Color.Red
        Me.LBLPunteggio.Location = New System.Drawing.Point(232, 149)
        Me.LBLPunteggio.Name = "LBLPunteggio"
        Me.LBLPunteggio.Size = New System.Drawing.Size(18, 18)
        Me.LBLPunteggio.TabIndex = 2
        Me.LBLPunteggio.Text = "0"
        '
        'PICMuroAlto
        '
        Me.PICMuroAlto.Location = New System.Drawing.Point(0, 30)
        Me.PICMuroAlto.Name = "PICMuroAlto"
        Me.PICMuroAlto.Size = New System.Drawing.Size(150, 10)
        Me.PICMuroAlto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PICMuroAlto.TabIndex = 3
        Me.PICMuroAlto.TabStop = False
        '
        'PICMuroSinistra
        '
        Me.PICMuroSinistra.Location = New System.Drawing.Point(0, 30)
        Me.PICMuroSinistra.Name = "PICMuroSinistra"
        Me.PICMuroSinistra.Size = New System.Drawing.Size(10, 150)
        Me.PICMuroSinistra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PICMuroSinistra.TabIndex = 4
        Me.PICMuroSinistra.TabStop = False
        '
        'PICMuroBasso
        '
        Me.PICMuroBasso.Location = New System.Drawing.Point(0, 180)
        Me.PICMuroBasso.Name = "PICMuroBasso"
        Me.PICMuroBasso.Size = New System.Drawing.Size(150, 10)
        Me.PICMuroBasso.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PICMuroBasso.TabIndex = 5
        Me.PICMuroBasso.TabStop = False
        '
        'PICMuroDestra
        '
        Me.PICMuroDestra.Location = New System.Drawing.Point(140, 30)
        Me.PICMuroDestra.Name = "PICMuroDestra"
        Me.PICMuroDestra.Size = New System.Drawing.Size(10, 150)
        Me.PICMuroDestra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PICMuroDestra.TabIndex = 6
        Me.PICMuroDestra.TabStop = False
        '
        'PICOpzioni
        '
        Me.PICOpzioni.InitialImage = Nothing
        Me.PICOpzioni.Location = New System.Drawing.Point(150, 30)
        Me.PICOpzioni.Name = "PICOpzioni"
        Me.PICOpzioni.Size = New System.Drawing.Size(170, 170)
        Me.PICOpzioni.TabIndex = 7
        Me.PICOpzioni.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(10, 10)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(322, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMDNuovaPartita, Me.CMDOpzioni, Me.CMDEsci})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(40, 20)
        Me.ToolStripMenuItem1.Text = "&File"
        '
        'CMDNuovaPartita
        '
        Me.CMDNuovaPartita.Name = "CMDNuovaPartita"
        Me.CMDNuovaPartita.Size = New System.Drawing.Size(167, 22)
        Me.CMDNuovaPartita.Text = "Nuova Partita"
        '
        'CMDOpzioni
        '
        Me.CMDOpzioni.Name = "CMDOpzioni"
        Me.CMDOpzioni.Size = New System.Drawing.Size(167, 22)
        Me.CMDOpzioni.Text = "Opzioni"
        '
        'CMDEsci
        '
        Me.CMDEsci.Name = "CMDEsci"
        Me.CMDEsci.Size = New System.Drawing.Size(167, 22)
        Me.CMDEsci.Text = "Esci"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TastiToolStripMenuItem, Me.CMDCrediti})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(25, 20)
        Me.ToolStripMenuItem2.Text = "&?"
        '
        'CMDCrediti
        '
        Me.CMDCrediti.Name = "CMDCrediti"
        Me.CMDCrediti.Size = New System.Drawing.Size(152, 22)
        Me.CMDCrediti.Text = "Crediti"
        '
        'PICSopraMuro
        '
        Me.PICSopraMuro.BackColor = System.Drawing.Color.White
        Me.PICSopraMuro.Location = New System.Drawing.Point(0, 24)
        Me.PICSopraMuro.Name = "PICSopraMuro"
        Me.PICSopraMuro.Size = New System.Drawing.Size(150, 6)
        Me.PICSopraMuro.TabIndex = 9
        Me.PICSopraMuro.TabStop = False
        '
        'PICSfondo
        '
        Me.PICSfondo.BackColor = System.Drawing.Color.Transparent
        Me.PICSfondo.Location = New System.Drawing.Point(10, 40)
        Me.PICSfondo.Name = "PICSfondo"
        Me.PICSfondo.Size = New System.Drawing.Size(130, 130)
        Me.PICSfondo.TabIndex = 12
        Me.PICSfondo.TabStop = False
        '
        'LBLPausa
        '
        Me.LBLPausa.BackColor = System.Drawing.Color.Black
        Me.LBLPausa.Font = New System.Drawing.Font("Georgia", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLPausa.ForeColor = System.Drawing.Color.Yellow
        Me.LBLPausa.Location = New System.Drawing.Point(174, 138)
        Me.LBLPausa.Name = "LBLPausa"
        Me.LBLPausa.Size = New System.Drawing.Size(125, 42)
        Me.LBLPausa.TabIndex = 13
        Me.LBLPausa.Text = "Pausa"
        Me.LBLPausa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBLPausa.Visible = False
        '
        'PTESTAD
        '
        Me.PTESTAD.Image = CType(resources.GetObject("PTESTAD.Image"), System.Drawing.Image)
        Me.PTESTAD.Location = New System.Drawing.Point(341, 30)
        Me.PTESTAD.Name = "PTESTAD"
        Me.PTESTAD.Size = New System.Drawing.Size(10, 10)
        Me.PTESTAD.TabIndex = 14
        Me.PTESTAD.TabStop = False
        '
        'PTESTAS
        '
        Me.PTESTAS.Image = CType(resources.GetObject("PTESTAS.Image"), System.Drawing.Image)
        Me.PTESTAS.Location = New System.Drawing.Point(341, 46)
        Me.PTESTAS.Name = "PTESTAS"
        Me.PTESTAS.Size = New System.Drawing.Size(10, 10)
        Me.PTESTAS.TabIndex = 15
        Me.PTESTAS.TabStop = False
        '
        'PTESTAA
        '
        Me.PTESTAA.Image = CType(resources.GetObject("PTESTAA.Image"), System.Drawing.Image)
        Me.PTESTAA.Location = New System.Drawing.Point(341, 62)
        Me.PTESTAA.Name = "PTESTAA"
        Me.PTESTAA.Size = New System.Drawing.Size(10, 10)
        Me.PTESTAA.TabIndex = 16
        Me.PTESTAA.TabStop = False
        '
        'PTESTAB
        '
        Me.PTESTAB.Image = CType(resources.GetObject("PTESTAB.Image"), System.Drawing.Image)
        Me.PTESTAB.Location = New System.Drawing.Point(341, 78)
        Me.PTESTAB.Name = "PTESTAB"
        Me.PTESTAB.Size = New System.Drawing.Size(10, 10)
        Me.PTESTAB.TabIndex = 17
        Me.PTESTAB.TabStop = False
        '
        'PCODAD
        '
        Me.PCODAD.Image = CType(resources.GetObject("PCODAD.Image"), System.Drawing.Image)
        Me.PCODAD.Location = New System.Drawing.Point(357, 30)
        Me.PCODAD.Name = "PCODAD"
        Me.PCODAD.Size = New System.Drawing.Size(10, 10)
        Me.PCODAD.TabIndex = 18
        Me.PCODAD.TabStop = False
        '
        'PCODAS
        '
        Me.PCODAS.Image = CType(resources.GetObject("PCODAS.Image"), System.Drawing.Image)
        Me.PCODAS.Location = New System.Drawing.Point(357, 46)
        Me.PCODAS.Name = "PCODAS"
        Me.PCODAS.Size = New System.Drawing.Size(10, 10)
        Me.PCODAS.TabIndex = 19
        Me.PCODAS.TabStop = False
        '
        'PCODAA
        '
        Me.PCODAA.Image = CType(resources.GetObject("PCODAA.Image"), System.Drawing.Image)
        Me.PCODAA.Location = New System.Drawing.Point(357, 62)
        Me.PCODAA.Name = "PCODAA"
        Me.PCODAA.Size = New System.Drawing.Size(10, 10)
        Me.PCODAA.TabIndex = 20
        Me.PCODAA.TabStop = False
        '
        'PCODAB
        '
        Me.PCODAB.Image = CType(resources.GetObject("PCODAB.Image"), System.Drawing.Image)
        Me.PCODAB.Location = New System.Drawing.Point(357, 78)
        Me.PCODAB.Name = "PCODAB"
        Me.PCODAB.Size = New System.Drawing.Size(10, 10)
        Me.PCODAB.TabIndex = 21
        Me.PCODAB.TabStop = False
        '
        'PCORPOD
        '
        Me.PCORPOD.Image = CType(resources.GetObject("PCORPOD.Image"), System.Drawing.Image)
        Me.PCORPOD.Location = New System.Drawing.Point(373, 30)
        Me.PCORPOD.Name = "PCORPOD"
        Me.PCORPOD.Size = New System.Drawing.Size(10, 10)
        Me.PCORPOD.TabIndex = 22
        Me.PCORPOD.TabStop = False
        '
        'PCORPOS
        '
        Me.PCORPOS.Image = CType(resources.GetObject("PCORPOS.Image"), System.Drawing.Image)
        Me.PCORPOS.Location = New System.Drawing.Point(373, 46)
        Me.PCORPOS.Name = "PCORPOS"
        Me.PCORPOS.Size = New System.Drawing.Size(10, 10)
        Me.PCORPOS.TabIndex = 23
        Me.PCORPOS.TabStop = False
        '
        'PCORPOA
        '
        Me.PCORPOA.Image = CType(resources.GetObject("PCORPOA.Image"), System.Drawing.Image)
        Me.PCORPOA.Location = New System.Drawing.Point(373, 62)
        Me.PCORPOA.Name = "PCORPOA"
        Me.PCORPOA.Size = New System.Drawing.Size(10, 10)
        Me.PCORPOA.TabIndex = 24
        Me.PCORPOA.TabStop = False
        '
        'PCORPOB
        '
        Me.PCORPOB.Image = CType(resources.GetObject("PCORPOB.Image"), System.Drawing.Image)
        Me.PCORPOB.Location = New System.Drawing.Point(373, 78)
        Me.PCORPOB.Name = "PCORPOB"
        Me.PCORPOB.Size = New System.Drawing.Size(10, 10)
        Me.PCORPOB.TabIndex = 25
        Me.PCORPOB.TabStop = False
        '
        'PCURVA5
        '
        Me.PCURVA5.Image = CType(resources.GetObject("PCURVA5.Image"), System.Drawing.Image)
        Me.PCURVA5.Location = New System.Drawing.Point(389, 30)
        Me.PCURVA5.Name = "PCURVA5"
        Me.PCURVA5.Size = New System.Drawing.Size(10, 10)
        Me.PCURVA5.TabIndex = 26
        Me.PCURVA5.TabStop = False
        '
        'PCURVA6
        '
        Me.PCURVA6.Image = CType(resources.GetObject("PCURVA6.Image"), System.Drawing.Image)
        Me.PCURVA6.Location = New System.Drawing.Point(389, 46)
        Me.PCURVA6.Name = "PCURVA6"
        Me.PCURVA6.Size = New System.Drawing.Size(10, 10)
        Me.PCURVA6.TabIndex = 27
        Me.PCURVA6.TabStop = False
        '
        'PCURVA7
        '
        Me.PCURVA7.Image = CType(resources.GetObject("PCURVA7.Image"), System.Drawing.Image)
        Me.PCURVA7.Location = New System.Drawing.Point(389, 62)
        Me.PCURVA7.Name = "PCURVA7"
        Me.PCURVA7.Size = New System.Drawing.Size(10, 10)
        Me.PCURVA7.TabIndex = 28
        Me.PCURVA7.TabStop = False
        '
        'PCURVA8
        '
        Me.PCURVA8.Image = CType(resources.GetObject("PCURVA8.Image"), System.Drawing.Image)
        Me.PCURVA8.Location = New System.Drawing.Point(389, 78)
        Me.PCURVA8.Name = "PCURVA8"
        Me.PCURVA8.Size = New System.Drawing.Size(10, 10)
        Me.PCURVA8.TabIndex = 29
        Me.PCURVA8.TabStop = False
        '
        'PMUROVERTICALE
        '
        Me.PMUROVERTICALE.Image = CType(resources.GetObject("PMUROVERTICALE.Image"), System.Drawing.Image)
        Me.PMUROVERTICALE.Location = New System.Drawing.Point(405, 30)
        Me.PMUROVERTICALE.Name = "PMUROVERTICALE"
        Me.PMUROVERTICALE.Size = New System.Drawing.Size(10, 100)
        Me.PMUROVERTICALE.TabIndex = 30
        Me.PMUROVERTICALE.TabStop = False
        '
        'PMUROORIZZONTALE
        '
        Me.PMUROORIZZONTALE.Image = CType(resources.GetObject("PMUROORIZZONTALE.Image"), System.Drawing.Image)
        Me.PMUROORIZZONTALE.Location = New System.Drawing.Point(421, 30)
        Me.PMUROORIZZONTALE.Name = "PMUROORIZZONTALE"
        Me.PMUROORIZZONTALE.Size = New System.Drawing.Size(97, 10)
        Me.PMUROORIZZONTALE.TabIndex = 31
        Me.PMUROORIZZONTALE.TabStop = False
        '
        'PERBA
        '
        Me.PERBA.Image = CType(resources.GetObject("PERBA.Image"), System.Drawing.Image)
        Me.PERBA.Location = New System.Drawing.Point(421, 46)
        Me.PERBA.Name = "PERBA"
        Me.PERBA.Size = New System.Drawing.Size(44, 42)
        Me.PERBA.TabIndex = 32
        Me.PERBA.TabStop = False
        '
        'PPUNTO
        '
        Me.PPUNTO.Image = CType(resources.GetObject("PPUNTO.Image"), System.Drawing.Image)
        Me.PPUNTO.Location = New System.Drawing.Point(471, 46)
        Me.PPUNTO.Name = "PPUNTO"
        Me.PPUNTO.Size = New System.Drawing.Size(10, 10)
        Me.PPUNTO.TabIndex = 33
        Me.PPUNTO.TabStop = False
        '
        'PSFONDONORMALE
        '
        Me.PSFONDONORMALE.Image = CType(resources.GetObject("PSFONDONORMALE.Image"), System.Drawing.Image)
        Me.PSFONDONORMALE.InitialImage = Nothing
        Me.PSFONDONORMALE.Location = New System.Drawing.Point(326, 121)
        Me.PSFONDONORMALE.Name = "PSFONDONORMALE"
        Me.PSFONDONORMALE.Size = New System.Drawing.Size(73, 49)
        Me.PSFONDONORMALE.TabIndex = 34
        Me.PSFONDONORMALE.TabStop = False
        '
        'PSFONDOSCRITTA
        '
        Me.PSFONDOSCRITTA.Image = CType(resources.GetObject("PSFONDOSCRITTA.Image"), System.Drawing.Image)
        Me.PSFONDOSCRITTA.InitialImage = Nothing
        Me.PSFONDOSCRITTA.Location = New System.Drawing.Point(405, 122)
        Me.PSFONDOSCRITTA.Name = "PSFONDOSCRITTA"
        Me.PSFONDOSCRITTA.Size = New System.Drawing.Size(57, 48)
        Me.PSFONDOSCRITTA.TabIndex = 35
        Me.PSFONDOSCRITTA.TabStop = False
        '
        'PSNAKE
        '
        Me.PSNAKE.Image = CType(resources.GetObject("PSNAKE.Image"), System.Drawing.Image)
        Me.PSNAKE.Location = New System.Drawing.Point(471, 62)
        Me.PSNAKE.Name = "PSNAKE"
        Me.PSNAKE.Size = New System.Drawing.Size(97, 10)
        Me.PSNAKE.TabIndex = 36
        Me.PSNAKE.TabStop = False
        '
        'PSFONDOFIUME
        '
        Me.PSFONDOFIUME.Image = CType(resources.GetObject("PSFONDOFIUME.Image"), System.Drawing.Image)
        Me.PSFONDOFIUME.InitialImage = Nothing
        Me.PSFONDOFIUME.Location = New System.Drawing.Point(468, 121)
        Me.PSFONDOFIUME.Name = "PSFONDOFIUME"
        Me.PSFONDOFIUME.Size = New System.Drawing.Size(57, 48)
        Me.PSFONDOFIUME.TabIndex = 37
        Me.PSFONDOFIUME.TabStop = False
        '
        'PSFONDOLABIRINTO
        '
        Me.PSFONDOLABIRINTO.Image = CType(resources.GetObject("PSFONDOLABIRINTO.Image"), System.Drawing.Image)
        Me.PSFONDOLABIRINTO.InitialImage = Nothing
        Me.PSFONDOLABIRINTO.Location = New System.Drawing.Point(529, 122)
        Me.PSFONDOLABIRINTO.Name = "PSFONDOLABIRINTO"
        Me.PSFONDOLABIRINTO.Size = New System.Drawing.Size(57, 48)
        Me.PSFONDOLABIRINTO.TabIndex = 38
        Me.PSFONDOLABIRINTO.TabStop = False
        '
        'TastiToolStripMenuItem
        '
        Me.TastiToolStripMenuItem.Name = "TastiToolStripMenuItem"
        Me.TastiToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TastiToolStripMenuItem.Text = "Tasti"
        '
        'FRMFinestra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(322, 190)
        Me.Controls.Add(Me.PSFONDOLABIRINTO)
        Me.Controls.Add(Me.PSFONDOFIUME)
        Me.Controls.Add(Me.PSNAKE)
        Me.Controls.Add(Me.PSFONDOSCRITTA)
        Me.Controls.Add(Me.PSFONDONORMALE)
        Me.Controls.Add(Me.PPUNTO)
        Me.Controls.Add(Me.PERBA)
        Me.Controls.Add(Me.PMUROORIZZONTALE)
        Me.Controls.Add(Me.PMUROVERTICALE)
        Me.Controls.Add(Me.PCURVA8)
        Me.Controls.Add(Me.PCURVA7)
        Me.Controls.Add(Me.PCURVA6)
        Me.Controls.Add(Me.PCURVA5)
        Me.Controls.Add(Me.PCORPOB)
        Me.Controls.Add(Me.PCORPOA)
        Me.Controls.Add(Me.PCORPOS)
        Me.Controls.Add(Me.PCORPOD)
        Me.Controls.Add(Me.PCODAB)
        Me.Controls.Add(Me.PCODAA)
        Me.Controls.Add(Me.PCODAS)
        Me.Controls.Add(Me.PCODAD)
        Me.Controls.Add(Me.PTESTAB)
        Me.Controls.Add(Me.PTESTAA)
        Me.Controls.Add(Me.PTESTAS)
        Me.Controls.Add(Me.PTESTAD)
        Me.Controls.Add(Me.LBLPausa)
        Me.Controls.Add(Me.PICSopraMuro)
        Me.Controls.Add(Me.PICMuroDestra)
        Me.Controls.Add(Me.PICMuroBasso)
        Me.Controls.Add(Me.PICMuroSinistra)
        Me.Controls.Add(Me.PICMuroAlto)
        Me.Controls.Add(Me.LBLPunteggio)
        Me.Controls.Add(Me.PICCoda)
        Me.Controls.Add(Me.PICOpzioni)
        Me.Controls.Add(Me.PICTesta)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PICSfondo)
        Me.MaximumSize = New System.Drawing.Size(330, 224)
        Me.MinimumSize = New System.Drawing.Size(330, 224)
        Me.Name = "FRMFinestra"
        Me.Text = "Snake"
        Me.TransparencyKey = System.Drawing.SystemColors.Control
        CType(Me.PICTesta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PICCoda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PICMuroAlto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PICMuroSinistra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PICMuroBasso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PICMuroDestra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PICOpzioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PICSopraMuro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PICSfondo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTESTAD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTESTAS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTESTAA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTESTAB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCODAD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCODAS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCODAA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCODAB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCORPOD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCORPOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCORPOA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCORPOB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCURVA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCURVA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCURVA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCURVA8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PMUROVERTICALE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PMUROORIZZONTALE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PERBA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PPUNTO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSFONDONORMALE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSFONDOSCRITTA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSNAKE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSFONDOFIUME, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSFONDOLABIRINTO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PICTesta As System.Windows.Forms.PictureBox
    Friend WithEvents PICCoda As System.Windows.Forms.PictureBox
    Friend WithEvents LBLPunteggio As System.Windows.Forms.Label
    Friend WithEvents Tempo As System.Windows.Forms.Timer
    Friend WithEvents PICMuroAlto As System.Windows.Forms.PictureBox
    Friend WithEvents PICMuroSinistra As System.Windows.Forms.PictureBox
    Friend WithEvents PICMuroBasso As System.Windows.Forms.PictureBox
    Friend WithEvents PICMuroDestra As System.Windows.Forms.PictureBox
    Friend WithEvents PICOpzioni As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMDNuovaPartita As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMDOpzioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMDEsci As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMDCrediti As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PICSopraMuro As System.Windows.Forms.PictureBox
    Friend WithEvents PICSfondo As System.Windows.Forms.PictureBox
    Friend WithEvents LBLPausa As System.Windows.Forms.Label
    Friend WithEvents PTESTAD As System.Windows.Forms.PictureBox
    Friend WithEvents PTESTAS As System.Windows.Forms.PictureBox
    Friend WithEvents PTESTAA As System.Windows.Forms.PictureBox
    Friend WithEvents PTESTAB As System.Windows.Forms.PictureBox
    Friend WithEvents PCODAD As System.Windows.Forms.PictureBox
    Friend WithEvents PCODAS As System.Windows.Forms.PictureBox
    Friend WithEvents PCODAA As System.Windows.Forms.PictureBox
    Friend WithEvents PCODAB As System.Windows.Forms.PictureBox
    Friend WithEvents PCORPOD As System.Windows.Forms.PictureBox
    Friend WithEvents PCORPOS As System.Windows.Forms.PictureBox
    Friend WithEvents PCORPOA As System.Windows.Forms.PictureBox
    Friend WithEvents PCORPOB As System.Windows.Forms.PictureBox
    Friend WithEvents PCURVA5 As System.Windows.Forms.PictureBox
    Friend WithEvents PCURVA6 As System.Windows.Forms.PictureBox
    Friend WithEvents PCURVA7 As System.Windows.Forms.PictureBox
    Friend WithEvents PCURVA8 As System.Windows.Forms.PictureBox
    Friend WithEvents PMUROVERTICALE As System.Windows.Forms.PictureBox
    Friend WithEvents PMUROORIZZONTALE As System.Windows.Forms.PictureBox
    Friend WithEvents PERBA As System.Windows.Forms.PictureBox
    Friend WithEvents PPUNTO As System.Windows.Forms.PictureBox
    Friend WithEvents PSFONDONORMALE As System.Windows.Forms.PictureBox
    Friend WithEvents PSFONDOSCRITTA As System.Windows.Forms.PictureBox
    Friend WithEvents PSNAKE As System.Windows.Forms.PictureBox
    Friend WithEvents PSFONDOFIUME As System.Windows.Forms.PictureBox
    Friend WithEvents PSFONDOLABIRINTO As System.Windows.Forms.PictureBox
    Friend WithEvents TastiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
