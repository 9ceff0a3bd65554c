<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form6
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.LivelliDiGiocoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumeriInteriEntro9999ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumeriInteriEntro99999ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumeriDecimaliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SOSCalcoloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CambiaOperazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddizioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoltiplicazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DivisioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IGrandiErbivoriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TourNelGiurassicoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IGrandiCarnivoriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisattivaSuoniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniSulProgrammaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.DIVISIONE = New System.Windows.Forms.Label()
        Me.LblTempo = New System.Windows.Forms.Label()
        Me.LblPunti = New System.Windows.Forms.Label()
        Me.LblErrori = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BtnVia = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BoxRisultato = New System.Windows.Forms.TextBox()
        Me.LblCalcolo = New System.Windows.Forms.Label()
        Me.LblGrazie = New System.Windows.Forms.Label()
        Me.LblConsegna = New System.Windows.Forms.Label()
        Me.PicEsito = New System.Windows.Forms.PictureBox()
        Me.Lblsotto = New System.Windows.Forms.Label()
        Me.PicAnimazione = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PicEsito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnimazione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LivelliDiGiocoToolStripMenuItem, Me.SOSCalcoloToolStripMenuItem, Me.CambiaOperazioneToolStripMenuItem, Me.IGrandiErbivoriToolStripMenuItem, Me.DisattivaSuoniToolStripMenuItem, Me.InformazioniSulProgrammaToolStripMenuItem, Me.EsciToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'LivelliDiGiocoToolStripMenuItem
        '
        Me.LivelliDiGiocoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NumeriInteriEntro9999ToolStripMenuItem, Me.NumeriInteriEntro99999ToolStripMenuItem, Me.NumeriDecimaliToolStripMenuItem})
        Me.LivelliDiGiocoToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LivelliDiGiocoToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.LivelliDiGiocoToolStripMenuItem.Name = "LivelliDiGiocoToolStripMenuItem"
        Me.LivelliDiGiocoToolStripMenuItem.Size = New System.Drawing.Size(95, 20)
        Me.LivelliDiGiocoToolStripMenuItem.Text = "Livelli di gioco"
        '
        'NumeriInteriEntro9999ToolStripMenuItem
        '
        Me.NumeriInteriEntro9999ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumeriInteriEntro9999ToolStripMenuItem.CheckOnClick = True
        Me.NumeriInteriEntro9999ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NumeriInteriEntro9999ToolStripMenuItem.Name = "NumeriInteriEntro9999ToolStripMenuItem"
        Me.NumeriInteriEntro9999ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.NumeriInteriEntro9999ToolStripMenuItem.Text = "Numeri interi entro 9.999"
        '
        'NumeriInteriEntro99999ToolStripMenuItem
        '
        Me.NumeriInteriEntro99999ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumeriInteriEntro99999ToolStripMenuItem.CheckOnClick = True
        Me.NumeriInteriEntro99999ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NumeriInteriEntro99999ToolStripMenuItem.Name = "NumeriInteriEntro99999ToolStripMenuItem"
        Me.NumeriInteriEntro99999ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.NumeriInteriEntro99999ToolStripMenuItem.Text = "Numeri interi entro 99.999"
        '
        'NumeriDecimaliToolStripMenuItem
        '
        Me.NumeriDecimaliToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumeriDecimaliToolStripMenuItem.CheckOnClick = True
        Me.NumeriDecimaliToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NumeriDecimaliToolStripMenuItem.Name = "NumeriDecimaliToolStripMenuItem"
        Me.NumeriDecimaliToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.NumeriDecimaliToolStripMenuItem.Text = "Numeri decimali"
        '
        'SOSCalcoloToolStripMenuItem
        '
        Me.SOSCalcoloToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SOSCalcoloToolStripMenuItem.Name = "SOSCalcoloToolStripMenuItem"
        Me.SOSCalcoloToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.SOSCalcoloToolStripMenuItem.Text = "SOS Calcolo"
        '
        'CambiaOperazioneToolStripMenuItem
        '
        Me.CambiaOperazioneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddizioneToolStripMenuItem, Me.MoltiplicazioneToolStripMenuItem, Me.DivisioneToolStripMenuItem})
        Me.CambiaOperazioneToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CambiaOperazioneToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CambiaOperazioneToolStripMenuItem.Name = "CambiaOperazioneToolStripMenuItem"
        Me.CambiaOperazioneToolStripMenuItem.Size = New System.Drawing.Size(121, 20)
        Me.CambiaOperazioneToolStripMenuItem.Text = "Cambia operazione"
        '
        'AddizioneToolStripMenuItem
        '
        Me.AddizioneToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddizioneToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AddizioneToolStripMenuItem.Name = "AddizioneToolStripMenuItem"
        Me.AddizioneToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.AddizioneToolStripMenuItem.Text = "Addizione"
        '
        'MoltiplicazioneToolStripMenuItem
        '
        Me.MoltiplicazioneToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MoltiplicazioneToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.MoltiplicazioneToolStripMenuItem.Name = "MoltiplicazioneToolStripMenuItem"
        Me.MoltiplicazioneToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.MoltiplicazioneToolStripMenuItem.Text = "Moltiplicazione"
        '
        'DivisioneToolStripMenuItem
        '
        Me.DivisioneToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DivisioneToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DivisioneToolStripMenuItem.Name = "DivisioneToolStripMenuItem"
        Me.DivisioneToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.DivisioneToolStripMenuItem.Text = "Divisione"
        '
        'IGrandiErbivoriToolStripMenuItem
        '
        Me.IGrandiErbivoriToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TourNelGiurassicoToolStripMenuItem, Me.IGrandiCarnivoriToolStripMenuItem})
        Me.IGrandiErbivoriToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.IGrandiErbivoriToolStripMenuItem.Name = "IGrandiErbivoriToolStripMenuItem"
        Me.IGrandiErbivoriToolStripMenuItem.Size = New System.Drawing.Size(141, 20)
        Me.IGrandiErbivoriToolStripMenuItem.Text = "Curiosità... mesozoiche"
        '
        'TourNelGiurassicoToolStripMenuItem
        '
        Me.TourNelGiurassicoToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TourNelGiurassicoToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TourNelGiurassicoToolStripMenuItem.Name = "TourNelGiurassicoToolStripMenuItem"
        Me.TourNelGiurassicoToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.TourNelGiurassicoToolStripMenuItem.Text = "Tour nel Mesozoico"
        '
        'IGrandiCarnivoriToolStripMenuItem
        '
        Me.IGrandiCarnivoriToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.IGrandiCarnivoriToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.IGrandiCarnivoriToolStripMenuItem.Name = "IGrandiCarnivoriToolStripMenuItem"
        Me.IGrandiCarnivoriToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.IGrandiCarnivoriToolStripMenuItem.Text = "I grandi carnivori"
        '
        'DisattivaSuoniToolStripMenuItem
        '
        Me.DisattivaSuoniToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DisattivaSuoniToolStripMenuItem.Name = "DisattivaSuoniToolStripMenuItem"
        Me.DisattivaSuoniToolStripMenuItem.Size = New System.Drawing.Size(96, 20)
        Me.DisattivaSuoniToolStripMenuItem.Text = "Disattiva suoni"
        '
        'InformazioniSulProgrammaToolStripMenuItem
        '
        Me.InformazioniSulProgrammaToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InformazioniSulProgrammaToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.InformazioniSulProgrammaToolStripMenuItem.Name = "InformazioniSulProgrammaToolStripMenuItem"
        Me.InformazioniSulProgrammaToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.InformazioniSulProgrammaToolStripMenuItem.Text = "Indice"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsciToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(124, 20)
        Me.EsciToolStripMenuItem.Text = "Esci dal programma"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.DIVISIONE)
        Me.FlowLayoutPanel1.Controls.Add(Me.LblTempo)
        Me.FlowLayoutPanel1.Controls.Add(Me.LblPunti)
        Me.FlowLayoutPanel1.Controls.Add(Me.LblErrori)
        Me.FlowLayoutPanel1.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 611)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(5, 5, 5, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(984, 60)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'DIVISIONE
        '
        Me.DIVISIONE.AutoSize = True
        Me.DIVISIONE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DIVISIONE.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIVISIONE.ForeColor = System.Drawing.Color.Red
        Me.DIVISIONE.Location = New System.Drawing.Point(30, 3)
        Me.DIVISIONE.Margin = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.DIVISIONE.Name = "DIVISIONE"
        Me.DIVISIONE.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.DIVISIONE.Size = New System.Drawing.Size(151, 22)
        Me.DIVISIONE.TabIndex = 4
        Me.DIVISIONE.Text = "SOTTRAZIONE"
        '
        'LblTempo
        '
        Me.LblTempo.AutoSize = True
        Me.LblTempo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblTempo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTempo.Location = New System.Drawing.Point(221, 3)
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
        Me.LblPunti.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblPunti.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPunti.Location = New System.Drawing.Point(452, 3)
        Me.LblPunti.Margin = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.LblPunti.Name = "LblPunti"
        Me.LblPunti.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblPunti.Size = New System.Drawing.Size(89, 22)
        Me.LblPunti.TabIndex = 1
        Me.LblPunti.Text = "PUNTI: "
        '
        'LblErrori
        '
        Me.LblErrori.AutoSize = True
        Me.LblErrori.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblErrori.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblErrori.Location = New System.Drawing.Point(571, 3)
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
        Me.BtnVia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnVia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnVia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnVia.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVia.Location = New System.Drawing.Point(855, 103)
        Me.BtnVia.Name = "BtnVia"
        Me.BtnVia.Size = New System.Drawing.Size(103, 65)
        Me.BtnVia.TabIndex = 2
        Me.BtnVia.Text = "VIA"
        Me.BtnVia.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoSize = True
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = Global.Calcoli_giurassici.My.Resources.Resources.boxcalcolo_meno
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel1.Controls.Add(Me.BoxRisultato)
        Me.Panel1.Controls.Add(Me.LblCalcolo)
        Me.Panel1.Location = New System.Drawing.Point(232, 121)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(474, 347)
        Me.Panel1.TabIndex = 3
        '
        'BoxRisultato
        '
        Me.BoxRisultato.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxRisultato.Location = New System.Drawing.Point(319, 209)
        Me.BoxRisultato.Name = "BoxRisultato"
        Me.BoxRisultato.Size = New System.Drawing.Size(134, 48)
        Me.BoxRisultato.TabIndex = 1
        Me.BoxRisultato.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCalcolo
        '
        Me.LblCalcolo.AutoSize = True
        Me.LblCalcolo.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCalcolo.Location = New System.Drawing.Point(17, 214)
        Me.LblCalcolo.Name = "LblCalcolo"
        Me.LblCalcolo.Size = New System.Drawing.Size(0, 37)
        Me.LblCalcolo.TabIndex = 0
        Me.LblCalcolo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblGrazie
        '
        Me.LblGrazie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblGrazie.AutoSize = True
        Me.LblGrazie.BackColor = System.Drawing.Color.Transparent
        Me.LblGrazie.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGrazie.ForeColor = System.Drawing.Color.Maroon
        Me.LblGrazie.Location = New System.Drawing.Point(152, 24)
        Me.LblGrazie.Name = "LblGrazie"
        Me.LblGrazie.Size = New System.Drawing.Size(684, 67)
        Me.LblGrazie.TabIndex = 5
        Me.LblGrazie.Text = "Grazie per l'invito a pranzo!"
        '
        'LblConsegna
        '
        Me.LblConsegna.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblConsegna.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblConsegna.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConsegna.Location = New System.Drawing.Point(0, 24)
        Me.LblConsegna.Name = "LblConsegna"
        Me.LblConsegna.Padding = New System.Windows.Forms.Padding(5, 3, 0, 0)
        Me.LblConsegna.Size = New System.Drawing.Size(984, 62)
        Me.LblConsegna.TabIndex = 4
        Me.LblConsegna.Text = "Digita il risultato nel box e poi premi  il tasto INVIO. Dopo la correzione, pre" &
    "mi ancora INVIO, per un nuovo calcolo. "
        Me.LblConsegna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicEsito
        '
        Me.PicEsito.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicEsito.BackColor = System.Drawing.Color.Transparent
        Me.PicEsito.Location = New System.Drawing.Point(722, 270)
        Me.PicEsito.Name = "PicEsito"
        Me.PicEsito.Size = New System.Drawing.Size(250, 401)
        Me.PicEsito.TabIndex = 10
        Me.PicEsito.TabStop = False
        '
        'Lblsotto
        '
        Me.Lblsotto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Lblsotto.AutoSize = True
        Me.Lblsotto.BackColor = System.Drawing.Color.Transparent
        Me.Lblsotto.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lblsotto.ForeColor = System.Drawing.Color.White
        Me.Lblsotto.Location = New System.Drawing.Point(152, 24)
        Me.Lblsotto.Name = "Lblsotto"
        Me.Lblsotto.Size = New System.Drawing.Size(684, 67)
        Me.Lblsotto.TabIndex = 11
        Me.Lblsotto.Text = "Grazie per l'invito a pranzo!"
        '
        'PicAnimazione
        '
        Me.PicAnimazione.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicAnimazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PicAnimazione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicAnimazione.Image = Global.Calcoli_giurassici.My.Resources.Resources.t_rex_anim2
        Me.PicAnimazione.Location = New System.Drawing.Point(855, 95)
        Me.PicAnimazione.Name = "PicAnimazione"
        Me.PicAnimazione.Size = New System.Drawing.Size(103, 80)
        Me.PicAnimazione.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimazione.TabIndex = 13
        Me.PicAnimazione.TabStop = False
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.Calcoli_giurassici.My.Resources.Resources.sfondo_carivori
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(984, 671)
        Me.Controls.Add(Me.PicAnimazione)
        Me.Controls.Add(Me.Lblsotto)
        Me.Controls.Add(Me.LblGrazie)
        Me.Controls.Add(Me.PicEsito)
        Me.Controls.Add(Me.BtnVia)
        Me.Controls.Add(Me.LblConsegna)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(850, 600)
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sottrazioni con  i predatori del Cretaceo"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PicEsito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnimazione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents LivelliDiGiocoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NumeriInteriEntro9999ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NumeriInteriEntro99999ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NumeriDecimaliToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IGrandiErbivoriToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CambiaOperazioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SOSCalcoloToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents InformazioniSulProgrammaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LblTempo As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents LblPunti As Label
    Friend WithEvents LblErrori As Label
    Friend WithEvents TourNelGiurassicoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BtnVia As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LblCalcolo As Label
    Friend WithEvents BoxRisultato As TextBox
    Friend WithEvents LblConsegna As Label
    Friend WithEvents LblGrazie As Label
    Friend WithEvents PicEsito As PictureBox
    Friend WithEvents AddizioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MoltiplicazioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DivisioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IGrandiCarnivoriToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Lblsotto As Label
    Friend WithEvents PicAnimazione As PictureBox
    Friend WithEvents DisattivaSuoniToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DIVISIONE As Label
End Class
