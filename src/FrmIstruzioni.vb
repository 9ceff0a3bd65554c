Public Class FrmIstruzioni

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hides instead of closing, so this form stays undisposed for reuse.
        Me.Hide()
    End Sub
End Class
