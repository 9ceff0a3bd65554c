<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCarnivori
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
        BtnTorna = New Button()
        Label1 = New Label()
        Panel1 = New Panel()
        Label3 = New Label()
        Label2 = New Label()
        PictureBox1 = New PictureBox()
        Panel2 = New Panel()
        Label4 = New Label()
        Label5 = New Label()
        PictureBox2 = New PictureBox()
        Panel3 = New Panel()
        Label6 = New Label()
        Label7 = New Label()
        PictureBox3 = New PictureBox()
        Panel1.SuspendLayout()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        Panel2.SuspendLayout()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        Panel3.SuspendLayout()
        CType(PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' BtnTorna
        ' 
        BtnTorna.BackColor = Color.FromArgb(CByte(252), CByte(130), CByte(0))
        BtnTorna.Cursor = Cursors.Hand
        BtnTorna.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnTorna.Location = New Point(62, 558)
        BtnTorna.Name = "BtnTorna"
        BtnTorna.Size = New Size(139, 41)
        BtnTorna.TabIndex = 0
        BtnTorna.Text = "Torna al gioco" & vbCrLf
        BtnTorna.UseVisualStyleBackColor = False
        ' 
        ' Label1
        ' 
        Label1.Font = New Font("Arial", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(12, 9)
        Label1.Name = "Label1"
        Label1.Size = New Size(876, 85)
        Label1.TabIndex = 4
        Label1.Text = "Vuoi conoscere meglio i grandi carnivori del Cretaceo? Erano predatori forti e veloci," & vbCrLf & "con denti affilati e artigli ricurvi. Eccone tre tra i più famosi!"
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        Panel1.Controls.Add(Label3)
        Panel1.Controls.Add(Label2)
        Panel1.Controls.Add(PictureBox1)
        Panel1.Location = New Point(26, 152)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(285, 361)
        Panel1.TabIndex = 5
        ' 
        ' Label3
        ' 
        Label3.BackColor = Color.Transparent
        Label3.Font = New Font("Segoe UI", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label3.Location = New Point(6, 75)
        Label3.Name = "Label3"
        Label3.Size = New Size(196, 89)
        Label3.TabIndex = 6
        Label3.Text = "Aveva denti seghettati" & vbCrLf & "lunghi come banane e un" & vbCrLf & "morso potentissimo, capace" & vbCrLf & "di spezzare le ossa."
        ' 
        ' Label2
        ' 
        Label2.BackColor = Color.Transparent
        Label2.Font = New Font("Segoe UI", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label2.Location = New Point(6, 9)
        Label2.Name = "Label2"
        Label2.Size = New Size(276, 63)
        Label2.TabIndex = 1
        Label2.Text = "Il TIRANNOSAURO (""re dei rettili" & vbCrLf & "tiranni"") visse alla fine del Cretaceo" & vbCrLf & "ed era lungo circa 12 metri."
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = My.Resources.Resources.TRex
        PictureBox1.Location = New Point(28, 90)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(254, 257)
        PictureBox1.TabIndex = 0
        PictureBox1.TabStop = False
        ' 
        ' Panel2
        ' 
        Panel2.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        Panel2.Controls.Add(Label4)
        Panel2.Controls.Add(Label5)
        Panel2.Controls.Add(PictureBox2)
        Panel2.Location = New Point(363, 97)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(543, 247)
        Panel2.TabIndex = 6
        ' 
        ' Label4
        ' 
        Label4.BackColor = Color.Transparent
        Label4.Font = New Font("Segoe UI", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label4.Location = New Point(164, 55)
        Label4.Name = "Label4"
        Label4.Size = New Size(361, 65)
        Label4.TabIndex = 6
        Label4.Text = "Viveva vicino ai fiumi e, con il muso lungo e i denti" & vbCrLf & "a cono come quelli di un coccodrillo, cacciava" & vbCrLf & "soprattutto grossi pesci."
        ' 
        ' Label5
        ' 
        Label5.BackColor = Color.Transparent
        Label5.Font = New Font("Segoe UI", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label5.Location = New Point(9, 9)
        Label5.Name = "Label5"
        Label5.Size = New Size(492, 43)
        Label5.TabIndex = 1
        Label5.Text = "Lo SPINOSAURO, lungo circa 15 metri, aveva sul dorso una grande" & vbCrLf & """vela"" di pelle sorretta da lunghe spine."
        ' 
        ' PictureBox2
        ' 
        PictureBox2.Image = My.Resources.Resources.Spinosauro1
        PictureBox2.Location = New Point(28, 55)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(470, 188)
        PictureBox2.TabIndex = 0
        PictureBox2.TabStop = False
        ' 
        ' Panel3
        ' 
        Panel3.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        Panel3.Controls.Add(Label6)
        Panel3.Controls.Add(Label7)
        Panel3.Controls.Add(PictureBox3)
        Panel3.Location = New Point(391, 375)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(561, 298)
        Panel3.TabIndex = 7
        ' 
        ' Label6
        ' 
        Label6.BackColor = Color.Transparent
        Label6.Font = New Font("Segoe UI", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label6.Location = New Point(0, 82)
        Label6.Name = "Label6"
        Label6.Size = New Size(284, 101)
        Label6.TabIndex = 6
        Label6.Text = "Era coperto di piume e su ogni piede" & vbCrLf & "aveva un artiglio ricurvo lungo circa" & vbCrLf & "7 cm, con cui afferrava le prede" & vbCrLf & "dopo una corsa velocissima."
        ' 
        ' Label7
        ' 
        Label7.BackColor = Color.Transparent
        Label7.Font = New Font("Segoe UI", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label7.Location = New Point(6, 0)
        Label7.Margin = New Padding(10, 5, 3, 0)
        Label7.Name = "Label7"
        Label7.Padding = New Padding(3, 5, 0, 0)
        Label7.Size = New Size(555, 82)
        Label7.TabIndex = 1
        Label7.Text = "Il VELOCIRAPTOR (""ladro veloce"") visse nel Cretaceo, in Asia: era grande" & vbCrLf & "più o meno come un tacchino, lungo circa 2 metri con la coda."
        ' 
        ' PictureBox3
        ' 
        PictureBox3.Image = My.Resources.Resources.velociraptor
        PictureBox3.Location = New Point(106, 77)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Size(455, 218)
        PictureBox3.TabIndex = 0
        PictureBox3.TabStop = False
        ' 
        ' FrmCarnivori
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.FromArgb(CByte(252), CByte(177), CByte(93))
        ClientSize = New Size(1000, 710)
        Controls.Add(Panel3)
        Controls.Add(Panel2)
        Controls.Add(Panel1)
        Controls.Add(BtnTorna)
        Controls.Add(Label1)
        FormBorderStyle = FormBorderStyle.None
        Name = "FrmCarnivori"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Vuoi conoscere meglio i grandi carnivori del Cretaceo?"
        Panel1.ResumeLayout(False)
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        Panel2.ResumeLayout(False)
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        Panel3.ResumeLayout(False)
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents BtnTorna As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents PictureBox3 As PictureBox
End Class
