<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmHelp3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHelp3))
        BtnTorna = New Button()
        PicHelp = New PictureBox()
        MenuStrip1 = New MenuStrip()
        X10X100X1000ToolStripMenuItem = New ToolStripMenuItem()
        TrucchettiZEROCINQUEToolStripMenuItem = New ToolStripMenuItem()
        FattoriDecimaliToolStripMenuItem = New ToolStripMenuItem()
        MoltiplicazioniSpecialiToolStripMenuItem = New ToolStripMenuItem()
        ProprietàDistributivaToolStripMenuItem = New ToolStripMenuItem()
        Label1 = New Label()
        CType(PicHelp, ComponentModel.ISupportInitialize).BeginInit()
        MenuStrip1.SuspendLayout()
        SuspendLayout()
        ' 
        ' BtnTorna
        ' 
        BtnTorna.BackColor = Color.LimeGreen
        BtnTorna.Cursor = Cursors.Hand
        BtnTorna.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnTorna.ForeColor = Color.White
        BtnTorna.Location = New Point(774, 605)
        BtnTorna.Name = "BtnTorna"
        BtnTorna.Size = New Size(139, 41)
        BtnTorna.TabIndex = 0
        BtnTorna.Text = "Torna al gioco" & vbCrLf
        BtnTorna.UseVisualStyleBackColor = False
        ' 
        ' PicHelp
        ' 
        PicHelp.Location = New Point(93, 47)
        PicHelp.Name = "PicHelp"
        PicHelp.Size = New Size(793, 540)
        PicHelp.SizeMode = PictureBoxSizeMode.Zoom
        PicHelp.TabIndex = 2
        PicHelp.TabStop = False
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.BackColor = Color.FromArgb(CByte(192), CByte(255), CByte(192))
        MenuStrip1.Items.AddRange(New ToolStripItem() {X10X100X1000ToolStripMenuItem, TrucchettiZEROCINQUEToolStripMenuItem, FattoriDecimaliToolStripMenuItem, MoltiplicazioniSpecialiToolStripMenuItem, ProprietàDistributivaToolStripMenuItem})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(1000, 24)
        MenuStrip1.TabIndex = 3
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' X10X100X1000ToolStripMenuItem
        ' 
        X10X100X1000ToolStripMenuItem.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        X10X100X1000ToolStripMenuItem.Name = "X10X100X1000ToolStripMenuItem"
        X10X100X1000ToolStripMenuItem.Size = New Size(124, 20)
        X10X100X1000ToolStripMenuItem.Text = "x 10, x 100, x 1000"
        ' 
        ' TrucchettiZEROCINQUEToolStripMenuItem
        ' 
        TrucchettiZEROCINQUEToolStripMenuItem.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TrucchettiZEROCINQUEToolStripMenuItem.Name = "TrucchettiZEROCINQUEToolStripMenuItem"
        TrucchettiZEROCINQUEToolStripMenuItem.Size = New Size(158, 20)
        TrucchettiZEROCINQUEToolStripMenuItem.Text = "Trucchetti ZERO-CINQUE"
        ' 
        ' FattoriDecimaliToolStripMenuItem
        ' 
        FattoriDecimaliToolStripMenuItem.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FattoriDecimaliToolStripMenuItem.Name = "FattoriDecimaliToolStripMenuItem"
        FattoriDecimaliToolStripMenuItem.Size = New Size(105, 20)
        FattoriDecimaliToolStripMenuItem.Text = "Fattori decimali"
        ' 
        ' MoltiplicazioniSpecialiToolStripMenuItem
        ' 
        MoltiplicazioniSpecialiToolStripMenuItem.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MoltiplicazioniSpecialiToolStripMenuItem.Name = "MoltiplicazioniSpecialiToolStripMenuItem"
        MoltiplicazioniSpecialiToolStripMenuItem.Size = New Size(142, 20)
        MoltiplicazioniSpecialiToolStripMenuItem.Text = "Moltiplicazioni speciali"
        ' 
        ' ProprietàDistributivaToolStripMenuItem
        ' 
        ProprietàDistributivaToolStripMenuItem.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        ProprietàDistributivaToolStripMenuItem.Name = "ProprietàDistributivaToolStripMenuItem"
        ProprietàDistributivaToolStripMenuItem.Size = New Size(137, 20)
        ProprietàDistributivaToolStripMenuItem.Text = "Proprietà distributiva"
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Arial", 15.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(108, 98)
        Label1.Name = "Label1"
        Label1.Size = New Size(700, 504)
        Label1.TabIndex = 4
        Label1.Text = resources.GetString("Label1.Text")
        ' 
        ' FrmHelp3
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.Cyan
        ClientSize = New Size(1000, 700)
        Controls.Add(PicHelp)
        Controls.Add(BtnTorna)
        Controls.Add(MenuStrip1)
        Controls.Add(Label1)
        FormBorderStyle = FormBorderStyle.None
        MainMenuStrip = MenuStrip1
        Name = "FrmHelp3"
        StartPosition = FormStartPosition.CenterScreen
        Text = "SOS Calcolo - ADDIZIONE"
        CType(PicHelp, ComponentModel.ISupportInitialize).EndInit()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents BtnTorna As Button
    Friend WithEvents PicHelp As PictureBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Label1 As Label
    Friend WithEvents X10X100X1000ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TrucchettiZEROCINQUEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FattoriDecimaliToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MoltiplicazioniSpecialiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProprietàDistributivaToolStripMenuItem As ToolStripMenuItem
End Class
