Public Class FrmCarnivori
    Private Sub BtnTorna_Click(sender As Object, e As EventArgs) Handles BtnTorna.Click
        ' Hides rather than closes, so the borderless form survives for reuse.
        Me.Hide()
    End Sub
End Class
