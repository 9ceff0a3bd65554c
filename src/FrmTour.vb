Public Class FrmTour
    Private Sub BtnTorna_Click(sender As Object, e As EventArgs) Handles BtnTorna.Click
        ' Setting DialogResult ends ShowDialog and keeps the form undisposed, so the same instance
        ' can be shown again.
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
