''' <summary>
''' Shows help pictures for multiplication or division, chosen by the shared flag moltiplicazione.
''' The flag is read on each activation and on each menu click. Activation recolors the window and
''' relabels four menu items for the current mode. Each menu click loads the matching resource
''' picture and swaps the text tips for it, and Load undoes that swap. A click picks its image by
''' the flag's value at click time, not by the labels set at the last activation.
''' </summary>
Public Class FrmHelp3

    ''' <summary>
    ''' Runs each time the window is shown again, since the return button only ends ShowDialog.
    ''' The text tips stay shown until a menu item picks a picture.
    ''' </summary>
    Private Sub FrmHelp3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PicHelp.Visible = False
        Label1.Visible = True
    End Sub

    ''' <summary>
    ''' Title and back color go through Form.ActiveForm, so they land on whichever form is active
    ''' when the event fires, while the menu and button colors are set on this window's own
    ''' controls.
    ''' </summary>
    Private Sub FrmHelp3_activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If moltiplicazione Then
            Form.ActiveForm.Text = "SOS Calcolo - MOLTIPLICAZIONE"
            Form.ActiveForm.BackColor = Color.FromArgb(32, 178, 170)
            MenuStrip1.BackColor = Color.FromArgb(124, 234, 224)
            BtnTorna.BackColor = Color.FromArgb(23, 131, 126)
            X10X100X1000ToolStripMenuItem.Text = "x10, x100, x1000"
            TrucchettiZEROCINQUEToolStripMenuItem.Text = "Trucchetti ZERO - CINQUE"
            FattoriDecimaliToolStripMenuItem.Text = "Fattori decimali"
            MoltiplicazioniSpecialiToolStripMenuItem.Text = "Moltiplicazioni speciali"
            ProprietàDistributivaToolStripMenuItem.Visible = True
        Else
            Form.ActiveForm.Text = "SOS Calcolo - DIVISIONE"
            Form.ActiveForm.BackColor = Color.FromArgb(255, 215, 0)
            MenuStrip1.BackColor = Color.FromArgb(255, 243, 75)
            BtnTorna.BackColor = Color.FromArgb(218, 165, 32)
            X10X100X1000ToolStripMenuItem.Text = ":10, :100, :1000"
            TrucchettiZEROCINQUEToolStripMenuItem.Text = "Trucchi  con gli ZERI"
            FattoriDecimaliToolStripMenuItem.Text = "Divisioni speciali"
            MoltiplicazioniSpecialiToolStripMenuItem.Text = "Divisioni decimali"
            ' The distributive-property item has only a multiplication picture, and its handler
            ' never checks the flag, so hiding it here is what keeps it out of division mode.
            ProprietàDistributivaToolStripMenuItem.Visible = False
        End If
    End Sub
    Private Sub BtnTorna_Click(sender As Object, e As EventArgs) Handles BtnTorna.Click
        ' Setting DialogResult ends ShowDialog and keeps this instance; Load runs again when the
        ' window is opened again, so the text tips come back until a picture is chosen.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Each handler pairs one multiplication resource with one division resource by menu position.
    ''' The resource numbers don't line up, for example _10 with _1, so match pairs by item when
    ''' changing them.
    ''' </summary>
    Private Sub X10X100X1000ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles X10X100X1000ToolStripMenuItem.Click
        If moltiplicazione Then
            PicHelp.Image = My.Resources.SOSmoltiplicazione_10
        Else
            PicHelp.Image = My.Resources.SOSdivisione_1
        End If
        ' Setting both controls together keeps exactly one of picture or tips visible, as every
        ' picture handler does.
        PicHelp.Visible = True
        Label1.Visible = False
    End Sub

    Private Sub TrucchettiZEROCINQUEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TrucchettiZEROCINQUEToolStripMenuItem.Click
        If moltiplicazione Then
            PicHelp.Image = My.Resources.SOSmoltiplicazione_2
        Else
            PicHelp.Image = My.Resources.SOSdivisione_2
        End If
        PicHelp.Visible = True
        Label1.Visible = False
    End Sub

    Private Sub FattoriDecimaliToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FattoriDecimaliToolStripMenuItem.Click
        If moltiplicazione Then
            PicHelp.Image = My.Resources.SOSmoltiplicazione_5
        Else
            PicHelp.Image = My.Resources.SOSdivisione_3
        End If
        PicHelp.Visible = True
        Label1.Visible = False
    End Sub

    Private Sub MoltiplicazioniSpecialiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoltiplicazioniSpecialiToolStripMenuItem.Click
        If moltiplicazione Then
            PicHelp.Image = My.Resources.SOSmoltiplicazione_4
        Else
            PicHelp.Image = My.Resources.SOSdivisione_4
        End If

        PicHelp.Visible = True
        Label1.Visible = False
    End Sub

    Private Sub ProprietàDistributivaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProprietàDistributivaToolStripMenuItem.Click
        ' There is no mode check, because Activated hides this item unless multiplication is on.
        PicHelp.Image = My.Resources.SOSmoltiplicazione_3
        PicHelp.Visible = True
        Label1.Visible = False
    End Sub
End Class
