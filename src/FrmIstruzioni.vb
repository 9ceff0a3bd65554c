Public Class FrmIstruzioni

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Setting DialogResult ends ShowDialog and gives the caller back its input; this form stays
        ' undisposed for reuse.
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
