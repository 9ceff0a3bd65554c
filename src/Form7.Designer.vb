<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    'E' possibile modificarla tramite Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.operazione = New System.Windows.Forms.Label()
        Me.LblTempo = New System.Windows.Forms.Label()
        Me.LblPunti = New System.Windows.Forms.Label()
        Me.LblErrori = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BtnVia = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BoxRisultato = New System.Windows.Forms.TextBox()
        Me.LblCalcolo = New System.Windows.Forms.Label()
        Me.LblConsegna = New System.Windows.Forms.Label()
        Me.LblGrazie = New System.Windows.Forms.Label()
        Me.PicEsito = New System.Windows.Forms.PictureBox()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.LivelliDiGiocoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumeriInteriEntro9999ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumeriInteriEntro99999ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumeriDecimaliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SOSCalcoloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CambiaOperazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddizioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SottrazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DivisioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IGrandiErbivoriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TourNelGiurassicoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisattivaSuoniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniSulProgrammaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lblsotto = New System.Windows.Forms.Label()
        Me.PicAnimazione = New System.Windows.Forms.PictureBox()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PicEsito, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PicAnimazione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.operazione)
        Me.FlowLayoutPanel1.Controls.Add(Me.LblTempo)
        Me.FlowLayoutPanel1.Controls.Add(Me.LblPunti)
        Me.FlowLayoutPanel1.Controls.Add(Me.LblErrori)
        Me.FlowLayoutPanel1.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.FlowLayoutPanel1.Dock = DockStyle.Bottom
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 611)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(5, 5, 5, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(984, 60)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'operazione
        '
        Me.operazione.AutoSize = True
        Me.operazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.operazione.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.operazione.ForeColor = System.Drawing.Color.Red
        Me.operazione.Location = New System.Drawing.Point(30, 3)
        Me.operazione.Margin = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.operazione.Name = "operazione"
        Me.operazione.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.operazione.Size = New System.Drawing.Size(180, 22)
        Me.operazione.TabIndex = 3
        Me.operazione.Text = "MOLTIPLICAZIONE"
        '
        'LblTempo
        '
        Me.LblTempo.AutoSize = True
        Me.LblTempo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblTempo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTempo.Location = New System.Drawing.Point(180, 3)
        Me.LblTempo.Margin = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.LblTempo.Name = "LblTempo"
        Me.LblTempo.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblTempo.Size = New System.Drawing.Size(191, 22)
        Me.LblTempo.TabIndex = 0
        Me.LblTempo.Text = "Tempo impiegato:  "
        '
        'LblPunti
        '
        Me.LblPunti.AutoSize = True
        Me.LblPunti.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblPunti.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPunti.Location = New System.Drawing.Point(401, 3)
        Me.LblPunti.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.LblPunti.Name = "LblPunti"
        Me.LblPunti.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblPunti.Size = New System.Drawing.Size(89, 22)
        Me.LblPunti.TabIndex = 1
        Me.LblPunti.Text = "PUNTI: "
        '
        'LblErrori
        '
        Me.LblErrori.AutoSize = True
        Me.LblErrori.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblErrori.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblErrori.Location = New System.Drawing.Point(510, 3)
        Me.LblErrori.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.LblErrori.Name = "LblErrori"
        Me.LblErrori.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblErrori.Size = New System.Drawing.Size(86, 22)
        Me.LblErrori.TabIndex = 2
        Me.LblErrori.Text = "Errori: "
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'BtnVia
        '
        Me.BtnVia.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles)
        Me.BtnVia.BackColor = System.Drawing.Color.Gold
        Me.BtnVia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnVia.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVia.Location = New System.Drawing.Point(862, 101)
        Me.BtnVia.Name = "BtnVia"
        Me.BtnVia.Size = New System.Drawing.Size(103, 69)
        Me.BtnVia.TabIndex = 2
        Me.BtnVia.Text = "VIA"
        Me.BtnVia.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = AnchorStyles.Top
        Me.Panel1.AutoSize = True
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = My.Resources.Resources.boxcalcolo_per
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel1.Controls.Add(Me.BoxRisultato)
        Me.Panel1.Controls.Add(Me.LblCalcolo)
        Me.Panel1.Location = New System.Drawing.Point(211, 221)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(473, 348)
        Me.Panel1.TabIndex = 3
        '
        'BoxRisultato
        '
        Me.BoxRisultato.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles)
        Me.BoxRisultato.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxRisultato.Location = New System.Drawing.Point(320, 208)
        Me.BoxRisultato.Name = "BoxRisultato"
        Me.BoxRisultato.Size = New System.Drawing.Size(134, 48)
        Me.BoxRisultato.TabIndex = 1
        Me.BoxRisultato.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCalcolo
        '
        Me.LblCalcolo.AutoSize = True
        Me.LblCalcolo.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCalcolo.Location = New System.Drawing.Point(14, 213)
        Me.LblCalcolo.Name = "LblCalcolo"
        Me.LblCalcolo.Size = New System.Drawing.Size(0, 37)
        Me.LblCalcolo.TabIndex = 0
        Me.LblCalcolo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblConsegna
        '
        Me.LblConsegna.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
            Or AnchorStyles.Right), AnchorStyles)
        Me.LblConsegna.BackColor = System.Drawing.Color.Gold
        Me.LblConsegna.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConsegna.Location = New System.Drawing.Point(0, 24)
        Me.LblConsegna.Name = "LblConsegna"
        Me.LblConsegna.Padding = New System.Windows.Forms.Padding(5, 3, 0, 0)
        Me.LblConsegna.Size = New System.Drawing.Size(984, 63)
        Me.LblConsegna.TabIndex = 4
        Me.LblConsegna.Text = "Digita il risultato nel box e poi premi  il tasto INVIO. Dopo la correzione, prem" &
    "i ancora INVIO, per un nuovo calcolo. "
        Me.LblConsegna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblGrazie
        '
        Me.LblGrazie.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
            Or AnchorStyles.Right), AnchorStyles)
        Me.LblGrazie.AutoSize = True
        Me.LblGrazie.BackColor = System.Drawing.Color.Transparent
        Me.LblGrazie.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGrazie.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LblGrazie.Location = New System.Drawing.Point(211, 107)
        Me.LblGrazie.Name = "LblGrazie"
        Me.LblGrazie.Size = New System.Drawing.Size(252, 67)
        Me.LblGrazie.TabIndex = 5
        Me.LblGrazie.Text = "Buona crociera!"
        Me.LblGrazie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicEsito
        '
        Me.PicEsito.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right), AnchorStyles)
        Me.PicEsito.BackColor = System.Drawing.Color.Transparent
        Me.PicEsito.Image = My.Resources.Resources.plesio_ko2
        Me.PicEsito.Location = New System.Drawing.Point(675, 328)
        Me.PicEsito.Name = "PicEsito"
        Me.PicEsito.Size = New System.Drawing.Size(335, 343)
        Me.PicEsito.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEsito.TabIndex = 10
        Me.PicEsito.TabStop = False
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoSize = True
        Me.FlowLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel2.Dock = DockStyle.Top
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(984, 0)
        Me.FlowLayoutPanel2.TabIndex = 11
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.Goldenrod
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LivelliDiGiocoToolStripMenuItem, Me.SOSCalcoloToolStripMenuItem, Me.CambiaOperazioneToolStripMenuItem, Me.IGrandiErbivoriToolStripMenuItem, Me.DisattivaSuoniToolStripMenuItem, Me.InformazioniSulProgrammaToolStripMenuItem, Me.EsciToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'LivelliDiGiocoToolStripMenuItem
        '
        Me.LivelliDiGiocoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NumeriInteriEntro9999ToolStripMenuItem, Me.NumeriInteriEntro99999ToolStripMenuItem, Me.NumeriDecimaliToolStripMenuItem})
        Me.LivelliDiGiocoToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LivelliDiGiocoToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.LivelliDiGiocoToolStripMenuItem.Name = "LivelliDiGiocoToolStripMenuItem"
        Me.LivelliDiGiocoToolStripMenuItem.Size = New System.Drawing.Size(97, 20)
        Me.LivelliDiGiocoToolStripMenuItem.Text = "Livelli di gioco"
        '
        'NumeriInteriEntro9999ToolStripMenuItem
        '
        Me.NumeriInteriEntro9999ToolStripMenuItem.BackColor = System.Drawing.Color.Goldenrod
        Me.NumeriInteriEntro9999ToolStripMenuItem.CheckOnClick = True
        Me.NumeriInteriEntro9999ToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.NumeriInteriEntro9999ToolStripMenuItem.Name = "NumeriInteriEntro9999ToolStripMenuItem"
        Me.NumeriInteriEntro9999ToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.NumeriInteriEntro9999ToolStripMenuItem.Text = "Numeri interi entro 9.999"
        '
        'NumeriInteriEntro99999ToolStripMenuItem
        '
        Me.NumeriInteriEntro99999ToolStripMenuItem.BackColor = System.Drawing.Color.Goldenrod
        Me.NumeriInteriEntro99999ToolStripMenuItem.CheckOnClick = True
        Me.NumeriInteriEntro99999ToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.NumeriInteriEntro99999ToolStripMenuItem.Name = "NumeriInteriEntro99999ToolStripMenuItem"
        Me.NumeriInteriEntro99999ToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.NumeriInteriEntro99999ToolStripMenuItem.Text = "Numeri interi entro 99.999"
        '
        'NumeriDecimaliToolStripMenuItem
        '
        Me.NumeriDecimaliToolStripMenuItem.BackColor = System.Drawing.Color.Goldenrod
        Me.NumeriDecimaliToolStripMenuItem.CheckOnClick = True
        Me.NumeriDecimaliToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.NumeriDecimaliToolStripMenuItem.Name = "NumeriDecimaliToolStripMenuItem"
        Me.NumeriDecimaliToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.NumeriDecimaliToolStripMenuItem.Text = "Numeri decimali"
        '
        'SOSCalcoloToolStripMenuItem
        '
        Me.SOSCalcoloToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SOSCalcoloToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SOSCalcoloToolStripMenuItem.Name = "SOSCalcoloToolStripMenuItem"
        Me.SOSCalcoloToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.SOSCalcoloToolStripMenuItem.Text = "SOS Calcolo"
        '
        'CambiaOperazioneToolStripMenuItem
        '
        Me.CambiaOperazioneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddizioneToolStripMenuItem, Me.SottrazioneToolStripMenuItem, Me.DivisioneToolStripMenuItem})
        Me.CambiaOperazioneToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CambiaOperazioneToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.CambiaOperazioneToolStripMenuItem.Name = "CambiaOperazioneToolStripMenuItem"
        Me.CambiaOperazioneToolStripMenuItem.Size = New System.Drawing.Size(124, 20)
        Me.CambiaOperazioneToolStripMenuItem.Text = "Cambia operazione"
        '
        'AddizioneToolStripMenuItem
        '
        Me.AddizioneToolStripMenuItem.BackColor = System.Drawing.Color.Goldenrod
        Me.AddizioneToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.AddizioneToolStripMenuItem.Name = "AddizioneToolStripMenuItem"
        Me.AddizioneToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.AddizioneToolStripMenuItem.Text = "Addizione"
        '
        'SottrazioneToolStripMenuItem
        '
        Me.SottrazioneToolStripMenuItem.BackColor = System.Drawing.Color.Goldenrod
        Me.SottrazioneToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SottrazioneToolStripMenuItem.Name = "SottrazioneToolStripMenuItem"
        Me.SottrazioneToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.SottrazioneToolStripMenuItem.Text = "Sottrazione"
        '
        'DivisioneToolStripMenuItem
        '
        Me.DivisioneToolStripMenuItem.BackColor = System.Drawing.Color.Goldenrod
        Me.DivisioneToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.DivisioneToolStripMenuItem.Name = "DivisioneToolStripMenuItem"
        Me.DivisioneToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.DivisioneToolStripMenuItem.Text = "Divisione"
        '
        'IGrandiErbivoriToolStripMenuItem
        '
        Me.IGrandiErbivoriToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TourNelGiurassicoToolStripMenuItem})
        Me.IGrandiErbivoriToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IGrandiErbivoriToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.IGrandiErbivoriToolStripMenuItem.Name = "IGrandiErbivoriToolStripMenuItem"
        Me.IGrandiErbivoriToolStripMenuItem.Size = New System.Drawing.Size(145, 20)
        Me.IGrandiErbivoriToolStripMenuItem.Text = "Curiosità... mesozoiche"
        '
        'TourNelGiurassicoToolStripMenuItem
        '
        Me.TourNelGiurassicoToolStripMenuItem.BackColor = System.Drawing.Color.Goldenrod
        Me.TourNelGiurassicoToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.TourNelGiurassicoToolStripMenuItem.Name = "TourNelGiurassicoToolStripMenuItem"
        Me.TourNelGiurassicoToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.TourNelGiurassicoToolStripMenuItem.Text = "Tour nel Mesozoico"
        '
        'DisattivaSuoniToolStripMenuItem
        '
        Me.DisattivaSuoniToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisattivaSuoniToolStripMenuItem.Name = "DisattivaSuoniToolStripMenuItem"
        Me.DisattivaSuoniToolStripMenuItem.Size = New System.Drawing.Size(100, 20)
        Me.DisattivaSuoniToolStripMenuItem.Text = "Disattiva suoni"
        '
        'InformazioniSulProgrammaToolStripMenuItem
        '
        Me.InformazioniSulProgrammaToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InformazioniSulProgrammaToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.InformazioniSulProgrammaToolStripMenuItem.Name = "InformazioniSulProgrammaToolStripMenuItem"
        Me.InformazioniSulProgrammaToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.InformazioniSulProgrammaToolStripMenuItem.Text = "Indice"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsciToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(126, 20)
        Me.EsciToolStripMenuItem.Text = "Esci dal programma"
        '
        'Lblsotto
        '
        Me.Lblsotto.Anchor = AnchorStyles.Top
        Me.Lblsotto.AutoSize = True
        Me.Lblsotto.BackColor = System.Drawing.Color.Transparent
        Me.Lblsotto.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lblsotto.ForeColor = System.Drawing.Color.White
        Me.Lblsotto.Location = New System.Drawing.Point(211, 101)
        Me.Lblsotto.Name = "Lblsotto"
        Me.Lblsotto.Size = New System.Drawing.Size(252, 67)
        Me.Lblsotto.TabIndex = 12
        Me.Lblsotto.Text = "Buona crociera!"
        Me.Lblsotto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicAnimazione
        '
        Me.PicAnimazione.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles)
        Me.PicAnimazione.BackColor = System.Drawing.Color.Gold
        Me.PicAnimazione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicAnimazione.Image = My.Resources.Resources.pteroanim3
        Me.PicAnimazione.Location = New System.Drawing.Point(862, 101)
        Me.PicAnimazione.Name = "PicAnimazione"
        Me.PicAnimazione.Size = New System.Drawing.Size(103, 73)
        Me.PicAnimazione.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimazione.TabIndex = 14
        Me.PicAnimazione.TabStop = False
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.sfondo_acquatici
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(984, 671)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PicAnimazione)
        Me.Controls.Add(Me.LblGrazie)
        Me.Controls.Add(Me.Lblsotto)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PicEsito)
        Me.Controls.Add(Me.FlowLayoutPanel2)
        Me.Controls.Add(Me.BtnVia)
        Me.Controls.Add(Me.LblConsegna)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(850, 600)
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Moltiplicazioni con i rettili marini!"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PicEsito, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PicAnimazione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents LblTempo As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents LblPunti As Label
    Friend WithEvents LblErrori As Label
    Friend WithEvents BtnVia As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LblCalcolo As Label
    Friend WithEvents BoxRisultato As TextBox
    Friend WithEvents LblConsegna As Label
    Friend WithEvents LblGrazie As Label
    Friend WithEvents PicEsito As PictureBox
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents LivelliDiGiocoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NumeriInteriEntro9999ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NumeriInteriEntro99999ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NumeriDecimaliToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SOSCalcoloToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CambiaOperazioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SottrazioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DivisioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AddizioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IGrandiErbivoriToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TourNelGiurassicoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InformazioniSulProgrammaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Lblsotto As Label
    Friend WithEvents PicAnimazione As PictureBox
    Friend WithEvents DisattivaSuoniToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents operazione As Label
End Class
