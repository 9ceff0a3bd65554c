Public Class FrmTour
    Private Sub BtnTorna_Click(sender As Object, e As EventArgs) Handles BtnTorna.Click
        ' Hide keeps the form undisposed, so the same instance can be shown again.
        Me.Hide()
    End Sub
End Class
