Public Class FrmVolanti

    Private Sub BtnTorna_Click(sender As Object, e As EventArgs) Handles BtnTorna.Click
        ' The form has no border; ending ShowDialog by DialogResult rather than closing keeps it
        ' reusable.
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
