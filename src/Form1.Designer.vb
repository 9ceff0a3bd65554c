<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        PicTitolo = New PictureBox()
        BtnAddizione = New Button()
        BtnSottrazione = New Button()
        BtnMoltiplicazione = New Button()
        BtnDivisione = New Button()
        BtnIstruzioni = New Button()
        BtnEsci = New Button()
        CType(PicTitolo, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PicTitolo
        ' 
        PicTitolo.Anchor = AnchorStyles.Top
        PicTitolo.BackColor = Color.Transparent
        PicTitolo.Image = My.Resources.Resources.titolo_calcoli_giurassici
        PicTitolo.Location = New Point(142, 20)
        PicTitolo.Name = "PicTitolo"
        PicTitolo.Size = New Size(700, 180)
        PicTitolo.SizeMode = PictureBoxSizeMode.Zoom
        PicTitolo.TabIndex = 0
        PicTitolo.TabStop = False
        ' 
        ' BtnAddizione
        ' 
        BtnAddizione.Anchor = AnchorStyles.Top
        BtnAddizione.BackColor = Color.LimeGreen
        BtnAddizione.Cursor = Cursors.Hand
        BtnAddizione.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnAddizione.Location = New Point(132, 250)
        BtnAddizione.Name = "BtnAddizione"
        BtnAddizione.Size = New Size(340, 70)
        BtnAddizione.TabIndex = 1
        BtnAddizione.Text = "ADDIZIONE"
        BtnAddizione.UseVisualStyleBackColor = False
        ' 
        ' BtnSottrazione
        ' 
        BtnSottrazione.Anchor = AnchorStyles.Top
        BtnSottrazione.BackColor = Color.FromArgb(CByte(252), CByte(130), CByte(0))
        BtnSottrazione.Cursor = Cursors.Hand
        BtnSottrazione.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnSottrazione.Location = New Point(512, 250)
        BtnSottrazione.Name = "BtnSottrazione"
        BtnSottrazione.Size = New Size(340, 70)
        BtnSottrazione.TabIndex = 2
        BtnSottrazione.Text = "SOTTRAZIONE"
        BtnSottrazione.UseVisualStyleBackColor = False
        ' 
        ' BtnMoltiplicazione
        ' 
        BtnMoltiplicazione.Anchor = AnchorStyles.Top
        BtnMoltiplicazione.BackColor = Color.LightSeaGreen
        BtnMoltiplicazione.Cursor = Cursors.Hand
        BtnMoltiplicazione.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnMoltiplicazione.Location = New Point(132, 350)
        BtnMoltiplicazione.Name = "BtnMoltiplicazione"
        BtnMoltiplicazione.Size = New Size(340, 70)
        BtnMoltiplicazione.TabIndex = 3
        BtnMoltiplicazione.Text = "MOLTIPLICAZIONE"
        BtnMoltiplicazione.UseVisualStyleBackColor = False
        ' 
        ' BtnDivisione
        ' 
        BtnDivisione.Anchor = AnchorStyles.Top
        BtnDivisione.BackColor = Color.Gold
        BtnDivisione.Cursor = Cursors.Hand
        BtnDivisione.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnDivisione.Location = New Point(512, 350)
        BtnDivisione.Name = "BtnDivisione"
        BtnDivisione.Size = New Size(340, 70)
        BtnDivisione.TabIndex = 4
        BtnDivisione.Text = "DIVISIONE"
        BtnDivisione.UseVisualStyleBackColor = False
        ' 
        ' BtnIstruzioni
        ' 
        BtnIstruzioni.Anchor = AnchorStyles.Top
        BtnIstruzioni.BackColor = Color.Orchid
        BtnIstruzioni.Cursor = Cursors.Hand
        BtnIstruzioni.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnIstruzioni.Location = New Point(322, 470)
        BtnIstruzioni.Name = "BtnIstruzioni"
        BtnIstruzioni.Size = New Size(160, 50)
        BtnIstruzioni.TabIndex = 5
        BtnIstruzioni.Text = "Istruzioni"
        BtnIstruzioni.UseVisualStyleBackColor = False
        ' 
        ' BtnEsci
        ' 
        BtnEsci.Anchor = AnchorStyles.Top
        BtnEsci.BackColor = Color.Goldenrod
        BtnEsci.Cursor = Cursors.Hand
        BtnEsci.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnEsci.Location = New Point(502, 470)
        BtnEsci.Name = "BtnEsci"
        BtnEsci.Size = New Size(160, 50)
        BtnEsci.TabIndex = 6
        BtnEsci.Text = "Esci"
        BtnEsci.UseVisualStyleBackColor = False
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackgroundImage = My.Resources.Resources.sfondo_indice
        BackgroundImageLayout = ImageLayout.Stretch
        ClientSize = New Size(984, 671)
        Controls.Add(BtnEsci)
        Controls.Add(BtnIstruzioni)
        Controls.Add(BtnDivisione)
        Controls.Add(BtnMoltiplicazione)
        Controls.Add(BtnSottrazione)
        Controls.Add(BtnAddizione)
        Controls.Add(PicTitolo)
        DoubleBuffered = True
        MinimumSize = New Size(850, 600)
        Name = "Form1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Calcoli giurassici"
        CType(PicTitolo, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents PicTitolo As PictureBox
    Friend WithEvents BtnAddizione As Button
    Friend WithEvents BtnSottrazione As Button
    Friend WithEvents BtnMoltiplicazione As Button
    Friend WithEvents BtnDivisione As Button
    Friend WithEvents BtnIstruzioni As Button
    Friend WithEvents BtnEsci As Button
End Class
