''' <summary>
''' Shows help pages for addition or subtraction, chosen by the addizione flag, which this class
''' reads but never sets. Load starts with the text label showing and the picture hidden. Each
''' activation recolors the title, background, menu and return button for the current mode. Each
''' menu item loads that mode's numbered resource image and swaps the label for the picture, and the
''' Torna button ends the dialog with Cancel.
''' </summary>
Public Class FrmHelp2
    Private Sub FrmHelp2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PicHelp.Visible = False
        Label1.Visible = True
    End Sub

    Private Sub FrmHelp2_activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' This runs on every activation, not only at load, so if addizione changes between
        ' openings of the same instance, the colors and title follow it.
        If addizione Then
            Form.ActiveForm.Text = "SOS Calcolo - ADDIZIONE"
            Form.ActiveForm.BackColor = Color.FromArgb(173, 255, 47)
            MenuStrip1.BackColor = Color.FromArgb(192, 255, 192)
            BtnTorna.BackColor = Color.FromArgb(50, 205, 50)
        Else
            Form.ActiveForm.Text = "SOS Calcolo - SOTTRAZIONE"
            Form.ActiveForm.BackColor = Color.FromArgb(252, 177, 93)
            MenuStrip1.BackColor = Color.FromArgb(255, 224, 192)
            BtnTorna.BackColor = Color.FromArgb(252, 130, 0)
        End If
    End Sub

    Private Sub PosizioneDelleCifreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PosizioneDelleCifreToolStripMenuItem.Click
        If addizione Then
            PicHelp.Image = My.Resources.SOSaddizione_2
        Else
            PicHelp.Image = My.Resources.SOSsottrazione_2
        End If
        ' Each lesson handler shows the picture and hides the label, undoing the state that Load
        ' sets.
        PicHelp.Visible = True
        Label1.Visible = False
    End Sub

    Private Sub ITrucchettiDel9ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ITrucchettiDel9ToolStripMenuItem.Click
        If addizione Then
            PicHelp.Image = My.Resources.SOSaddizione_3
        Else
            PicHelp.Image = My.Resources.SOSsottrazione_3
        End If
        PicHelp.Visible = True
        Label1.Visible = False
    End Sub

    Private Sub ClassiEdOrdiniToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClassiEdOrdiniToolStripMenuItem.Click
        If addizione Then
            PicHelp.Image = My.Resources.SOSaddizione_40
        Else
            PicHelp.Image = My.Resources.SOSsottrazione_40
        End If
        PicHelp.Visible = True
        Label1.Visible = False
    End Sub

    Private Sub BtnTorna_Click(sender As Object, e As EventArgs) Handles BtnTorna.Click
        ' Setting DialogResult ends ShowDialog and keeps this instance; Load runs again when it is
        ' reopened, so the text tips are shown until a lesson is picked.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' This item uses resource suffix 1; the other items use 2, 3 and 40, each with an addizione
    ''' and a sottrazione image.
    ''' </summary>
    Private Sub LaCifraCheCambiaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LaCifraCheCambiaToolStripMenuItem.Click
        If addizione Then
            PicHelp.Image = My.Resources.SOSaddizione_1
        Else
            PicHelp.Image = My.Resources.SOSsottrazione_1
        End If
        PicHelp.Visible = True
        Label1.Visible = False
    End Sub
End Class
