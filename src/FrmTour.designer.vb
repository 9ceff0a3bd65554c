<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmTour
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTour))
        PictureBox1 = New PictureBox()
        Label1 = New Label()
        PictureBox2 = New PictureBox()
        PictureBox3 = New PictureBox()
        Label2 = New Label()
        Label3 = New Label()
        BtnTorna = New Button()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = My.Resources.Resources.era_periodi
        PictureBox1.Location = New Point(147, 21)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(695, 113)
        PictureBox1.TabIndex = 0
        PictureBox1.TabStop = False
        ' 
        ' Label1
        ' 
        Label1.Font = New Font("Arial", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = Color.White
        Label1.Location = New Point(61, 153)
        Label1.Name = "Label1"
        Label1.Size = New Size(937, 143)
        Label1.TabIndex = 1
        Label1.Text = resources.GetString("Label1.Text")
        ' 
        ' PictureBox2
        ' 
        PictureBox2.Image = My.Resources.Resources.pangea
        PictureBox2.Location = New Point(46, 309)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(276, 281)
        PictureBox2.TabIndex = 2
        PictureBox2.TabStop = False
        ' 
        ' PictureBox3
        ' 
        PictureBox3.Image = My.Resources.Resources.meteorite
        PictureBox3.Location = New Point(619, 459)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Size(321, 217)
        PictureBox3.TabIndex = 3
        PictureBox3.TabStop = False
        ' 
        ' Label2
        ' 
        Label2.Font = New Font("Arial", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = Color.White
        Label2.Location = New Point(410, 309)
        Label2.Name = "Label2"
        Label2.Size = New Size(530, 147)
        Label2.TabIndex = 1
        Label2.Text = resources.GetString("Label2.Text")
        ' 
        ' Label3
        ' 
        Label3.Font = New Font("Arial", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label3.ForeColor = Color.White
        Label3.Location = New Point(364, 479)
        Label3.Name = "Label3"
        Label3.Size = New Size(236, 188)
        Label3.TabIndex = 1
        Label3.Text = "L'impatto avrebbe provocato nubi di polveri e gas che OSCURARONO IL  SOLE per mesi o anni, con un forte ABBASSAMENTO DELLE TEMPERATURE." & vbCrLf & vbCrLf
        ' 
        ' BtnTorna
        ' 
        BtnTorna.BackColor = Color.CornflowerBlue
        BtnTorna.Cursor = Cursors.Hand
        BtnTorna.Font = New Font("Arial", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnTorna.Location = New Point(104, 629)
        BtnTorna.Name = "BtnTorna"
        BtnTorna.Size = New Size(118, 38)
        BtnTorna.TabIndex = 4
        BtnTorna.Text = "Torna al gioco"
        BtnTorna.UseVisualStyleBackColor = False
        ' 
        ' FrmTour
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.Blue
        ClientSize = New Size(1000, 710)
        Controls.Add(BtnTorna)
        Controls.Add(PictureBox3)
        Controls.Add(PictureBox2)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(PictureBox1)
        FormBorderStyle = FormBorderStyle.None
        Name = "FrmTour"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Tour nell'Era Mesozoica"
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents BtnTorna As Button
End Class
