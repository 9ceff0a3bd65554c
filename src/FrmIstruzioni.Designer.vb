<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmIstruzioni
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmIstruzioni))
        PictureBox1 = New PictureBox()
        LblIstruzioni = New Label()
        LblSOS = New Label()
        Label1 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
        Button1 = New Button()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = My.Resources.Resources.mascotte
        PictureBox1.Location = New Point(202, 349)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(571, 329)
        PictureBox1.TabIndex = 0
        PictureBox1.TabStop = False
        ' 
        ' LblIstruzioni
        ' 
        LblIstruzioni.Font = New Font("Arial Narrow", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblIstruzioni.Location = New Point(45, 9)
        LblIstruzioni.Name = "LblIstruzioni"
        LblIstruzioni.Size = New Size(906, 249)
        LblIstruzioni.TabIndex = 1
        LblIstruzioni.Text = resources.GetString("LblIstruzioni.Text")
        ' 
        ' LblSOS
        ' 
        LblSOS.AutoSize = True
        LblSOS.BackColor = Color.FromArgb(CByte(255), CByte(192), CByte(128))
        LblSOS.Font = New Font("Arial Narrow", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblSOS.Location = New Point(170, 243)
        LblSOS.Name = "LblSOS"
        LblSOS.Size = New Size(603, 23)
        LblSOS.TabIndex = 2
        LblSOS.Text = "Se sei in difficoltà, clicca su ""SOS Calcolo"": ti suggerirà le strategie da seguire! "
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.BackColor = Color.Chartreuse
        Label1.Font = New Font("Arial Narrow", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(58, 323)
        Label1.Name = "Label1"
        Label1.Size = New Size(781, 23)
        Label1.TabIndex = 3
        Label1.Text = "A fine partita controlla tempo impiegato e n° di errori e sfida te stesso/a a mig" &
    "liorare la tua prestazione!"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.BackColor = Color.SkyBlue
        Label2.Font = New Font("Arial Narrow", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.Location = New Point(51, 283)
        Label2.Name = "Label2"
        Label2.Size = New Size(788, 23)
        Label2.TabIndex = 4
        Label2.Text = "Quando vuoi fare una pausa, vai a vedere  le curiosità mesozoiche: scoprirai notiz" &
    "ie super-interessanti!"
        ' 
        ' Label3
        ' 
        Label3.BackColor = Color.Gold
        Label3.Font = New Font("Arial Narrow", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label3.Location = New Point(10, 398)
        Label3.Name = "Label3"
        Label3.Size = New Size(207, 81)
        Label3.TabIndex = 5
        Label3.Text = "La squadra dei " & vbCrLf & vbCrLf & "DINO-MATE-CUCCIOLI..."
        ' 
        ' Label4
        ' 
        Label4.BackColor = Color.Gold
        Label4.Font = New Font("Arial Narrow", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label4.Location = New Point(802, 398)
        Label4.Name = "Label4"
        Label4.Size = New Size(149, 144)
        Label4.TabIndex = 6
        Label4.Text = "ti augura..." & vbCrLf & vbCrLf & "BUON" & vbCrLf & vbCrLf & "DIVERTIMENTO!"
        ' 
        ' Button1
        ' 
        Button1.BackColor = Color.Orchid
        Button1.Cursor = Cursors.Hand
        Button1.Font = New Font("Arial Narrow", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button1.Location = New Point(802, 573)
        Button1.Name = "Button1"
        Button1.Size = New Size(139, 39)
        Button1.TabIndex = 7
        Button1.Text = "Torna al gioco"
        Button1.UseVisualStyleBackColor = False
        ' 
        ' FrmIstruzioni
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.White
        ClientSize = New Size(984, 671)
        Controls.Add(Button1)
        Controls.Add(Label4)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(LblSOS)
        Controls.Add(LblIstruzioni)
        Controls.Add(PictureBox1)
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        Name = "FrmIstruzioni"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Istruzioni di gioco"
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LblIstruzioni As Label
    Friend WithEvents LblSOS As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Button1 As Button
End Class
