<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmHelp2
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHelp2))
        BtnTorna = New Button()
        MenuStrip1 = New MenuStrip()
        LaCifraCheCambiaToolStripMenuItem = New ToolStripMenuItem()
        PosizioneDelleCifreToolStripMenuItem = New ToolStripMenuItem()
        ITrucchettiDel9ToolStripMenuItem = New ToolStripMenuItem()
        ClassiEdOrdiniToolStripMenuItem = New ToolStripMenuItem()
        Label1 = New Label()
        PicHelp = New PictureBox()
        MenuStrip1.SuspendLayout()
        CType(PicHelp, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' BtnTorna
        ' 
        BtnTorna.BackColor = Color.LimeGreen
        BtnTorna.Cursor = Cursors.Hand
        BtnTorna.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnTorna.Location = New Point(780, 629)
        BtnTorna.Name = "BtnTorna"
        BtnTorna.Size = New Size(139, 41)
        BtnTorna.TabIndex = 0
        BtnTorna.Text = "Torna al gioco" & vbCrLf
        BtnTorna.UseVisualStyleBackColor = False
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.BackColor = Color.FromArgb(CByte(192), CByte(255), CByte(192))
        MenuStrip1.Items.AddRange(New ToolStripItem() {LaCifraCheCambiaToolStripMenuItem, PosizioneDelleCifreToolStripMenuItem, ITrucchettiDel9ToolStripMenuItem, ClassiEdOrdiniToolStripMenuItem})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(984, 24)
        MenuStrip1.TabIndex = 3
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' LaCifraCheCambiaToolStripMenuItem
        ' 
        LaCifraCheCambiaToolStripMenuItem.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LaCifraCheCambiaToolStripMenuItem.Name = "LaCifraCheCambiaToolStripMenuItem"
        LaCifraCheCambiaToolStripMenuItem.Size = New Size(136, 20)
        LaCifraCheCambiaToolStripMenuItem.Text = "1-La cifra che cambia"
        ' 
        ' PosizioneDelleCifreToolStripMenuItem
        ' 
        PosizioneDelleCifreToolStripMenuItem.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        PosizioneDelleCifreToolStripMenuItem.Name = "PosizioneDelleCifreToolStripMenuItem"
        PosizioneDelleCifreToolStripMenuItem.Size = New Size(157, 20)
        PosizioneDelleCifreToolStripMenuItem.Text = "2-La posizione delle cifre"
        ' 
        ' ITrucchettiDel9ToolStripMenuItem
        ' 
        ITrucchettiDel9ToolStripMenuItem.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        ITrucchettiDel9ToolStripMenuItem.Name = "ITrucchettiDel9ToolStripMenuItem"
        ITrucchettiDel9ToolStripMenuItem.Size = New Size(124, 20)
        ITrucchettiDel9ToolStripMenuItem.Text = "3-I trucchetti del 9"
        ' 
        ' ClassiEdOrdiniToolStripMenuItem
        ' 
        ClassiEdOrdiniToolStripMenuItem.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        ClassiEdOrdiniToolStripMenuItem.Name = "ClassiEdOrdiniToolStripMenuItem"
        ClassiEdOrdiniToolStripMenuItem.Size = New Size(112, 20)
        ClassiEdOrdiniToolStripMenuItem.Text = "4-Classi ed ordini"
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Arial", 15.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(108, 98)
        Label1.Name = "Label1"
        Label1.Size = New Size(696, 360)
        Label1.TabIndex = 4
        Label1.Text = resources.GetString("Label1.Text")
        ' 
        ' PicHelp
        ' 
        PicHelp.Location = New Point(85, 72)
        PicHelp.Name = "PicHelp"
        PicHelp.Size = New Size(793, 540)
        PicHelp.SizeMode = PictureBoxSizeMode.Zoom
        PicHelp.TabIndex = 2
        PicHelp.TabStop = False
        ' 
        ' FrmHelp2
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.GreenYellow
        ClientSize = New Size(984, 700)
        Controls.Add(PicHelp)
        Controls.Add(BtnTorna)
        Controls.Add(MenuStrip1)
        Controls.Add(Label1)
        FormBorderStyle = FormBorderStyle.None
        MainMenuStrip = MenuStrip1
        Name = "FrmHelp2"
        StartPosition = FormStartPosition.CenterScreen
        Text = "SOS Calcolo - ADDIZIONE"
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        CType(PicHelp, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents BtnTorna As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents PosizioneDelleCifreToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ITrucchettiDel9ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClassiEdOrdiniToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label1 As Label
    Friend WithEvents PicHelp As PictureBox
    Friend WithEvents LaCifraCheCambiaToolStripMenuItem As ToolStripMenuItem
End Class
