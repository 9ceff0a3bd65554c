Public Class FrmVolanti

    Private Sub BtnTorna_Click(sender As Object, e As EventArgs) Handles BtnTorna.Click
        ' The form has no border; hiding rather than closing keeps it reusable.
        Me.Hide()
    End Sub
End Class
