Public Class FrmErbivori
    Private Sub BtnTorna_Click(sender As Object, e As EventArgs) Handles BtnTorna.Click
        ' Setting DialogResult ends ShowDialog without disposing, so the borderless form survives
        ' for reuse.
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
