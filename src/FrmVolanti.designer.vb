<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmVolanti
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVolanti))
        BtnTorna = New Button()
        Label1 = New Label()
        Panel1 = New Panel()
        PictureBox2 = New PictureBox()
        Label4 = New Label()
        Label2 = New Label()
        PictureBox1 = New PictureBox()
        Label3 = New Label()
        Panel3 = New Panel()
        Label7 = New Label()
        PictureBox3 = New PictureBox()
        Panel1.SuspendLayout()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        Panel3.SuspendLayout()
        CType(PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' BtnTorna
        ' 
        BtnTorna.BackColor = Color.DeepSkyBlue
        BtnTorna.Cursor = Cursors.Hand
        BtnTorna.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnTorna.Location = New Point(136, 267)
        BtnTorna.Name = "BtnTorna"
        BtnTorna.Size = New Size(139, 41)
        BtnTorna.TabIndex = 0
        BtnTorna.Text = "Torna al gioco" & vbCrLf
        BtnTorna.UseVisualStyleBackColor = False
        ' 
        ' Label1
        ' 
        Label1.Font = New Font("Arial", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(12, 18)
        Label1.Name = "Label1"
        Label1.Size = New Size(305, 261)
        Label1.TabIndex = 4
        Label1.Text = resources.GetString("Label1.Text")
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(192))
        Panel1.Controls.Add(PictureBox2)
        Panel1.Controls.Add(Label4)
        Panel1.Controls.Add(Label2)
        Panel1.Controls.Add(PictureBox1)
        Panel1.Location = New Point(57, 345)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(885, 310)
        Panel1.TabIndex = 5
        ' 
        ' PictureBox2
        ' 
        PictureBox2.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(192))
        PictureBox2.Image = My.Resources.Resources.pteranodonte
        PictureBox2.Location = New Point(3, 92)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(401, 204)
        PictureBox2.TabIndex = 2
        PictureBox2.TabStop = False
        ' 
        ' Label4
        ' 
        Label4.BackColor = Color.Transparent
        Label4.Font = New Font("Segoe UI", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label4.Location = New Point(9, 12)
        Label4.Name = "Label4"
        Label4.Size = New Size(454, 122)
        Label4.TabIndex = 1
        Label4.Text = resources.GetString("Label4.Text")
        ' 
        ' Label2
        ' 
        Label2.BackColor = Color.Transparent
        Label2.Font = New Font("Segoe UI", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label2.Location = New Point(430, 141)
        Label2.Name = "Label2"
        Label2.Size = New Size(436, 139)
        Label2.TabIndex = 1
        Label2.Text = resources.GetString("Label2.Text")
        ' 
        ' PictureBox1
        ' 
        PictureBox1.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(192))
        PictureBox1.Image = My.Resources.Resources.pterodattilo1
        PictureBox1.Location = New Point(469, 12)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(397, 110)
        PictureBox1.TabIndex = 0
        PictureBox1.TabStop = False
        ' 
        ' Label3
        ' 
        Label3.BackColor = Color.Transparent
        Label3.Font = New Font("Segoe UI", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label3.Location = New Point(13, 49)
        Label3.Name = "Label3"
        Label3.Size = New Size(320, 139)
        Label3.TabIndex = 6
        Label3.Text = "Aveva dimensioni ridotte (come un corvo) ma possiedeva ampie ali che gli consentivano di volare e planare. " &
    " Aveva ossa leggere, penne ben sviluppate e una coda piumata come i moderni uccelli."
        ' 
        ' Panel3
        ' 
        Panel3.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(192))
        Panel3.Controls.Add(Label7)
        Panel3.Controls.Add(Label3)
        Panel3.Controls.Add(PictureBox3)
        Panel3.Location = New Point(334, 12)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(608, 296)
        Panel3.TabIndex = 7
        ' 
        ' Label7
        ' 
        Label7.BackColor = Color.Transparent
        Label7.Font = New Font("Segoe UI", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label7.Location = New Point(13, 15)
        Label7.Name = "Label7"
        Label7.Size = New Size(583, 34)
        Label7.TabIndex = 1
        Label7.Text = "L'ARCHAEOPTERYX  è un dinosauro molto  simile a un uccello, vissuto nel Giurassico. "
        ' 
        ' PictureBox3
        ' 
        PictureBox3.Image = My.Resources.Resources.archaeopterix1
        PictureBox3.Location = New Point(172, 66)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Size(433, 227)
        PictureBox3.TabIndex = 0
        PictureBox3.TabStop = False
        ' 
        ' FrmVolanti
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.Gold
        ClientSize = New Size(1000, 710)
        Controls.Add(Panel3)
        Controls.Add(BtnTorna)
        Controls.Add(Panel1)
        Controls.Add(Label1)
        FormBorderStyle = FormBorderStyle.None
        Name = "FrmVolanti"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Nei cieli del Mesozoico"
        Panel1.ResumeLayout(False)
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        Panel3.ResumeLayout(False)
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents BtnTorna As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label4 As Label
End Class
