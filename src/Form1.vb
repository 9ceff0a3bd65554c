''' <summary>
''' The index: it opens the four games, the instructions, and ends the program.
''' </summary>
Public Class Form1
    Private Sub BtnAddizione_Click(sender As Object, e As EventArgs) Handles BtnAddizione.Click
        ' Salva stores this window's state, plus its size and position when it is normal, before
        ' hiding, so the game form's VisibleChanged handler can reopen with the same layout.
        LayoutManager.Salva(Me)
        Form2.Show()
        Me.Hide()
    End Sub

    Private Sub BtnSottrazione_Click(sender As Object, e As EventArgs) Handles BtnSottrazione.Click
        LayoutManager.Salva(Me)
        Form6.Show()
        Me.Hide()
    End Sub

    Private Sub BtnMoltiplicazione_Click(sender As Object, e As EventArgs) Handles BtnMoltiplicazione.Click
        LayoutManager.Salva(Me)
        Form7.Show()
        Me.Hide()
    End Sub

    Private Sub BtnDivisione_Click(sender As Object, e As EventArgs) Handles BtnDivisione.Click
        LayoutManager.Salva(Me)
        Form12.Show()
        Me.Hide()
    End Sub

    Private Sub BtnIstruzioni_Click(sender As Object, e As EventArgs) Handles BtnIstruzioni.Click
        ' ShowDialog blocks the index until the instructions close, and the index stays visible,
        ' so no layout needs saving.
        FrmIstruzioni.ShowDialog()
    End Sub

    Private Sub BtnEsci_Click(sender As Object, e As EventArgs) Handles BtnEsci.Click
        ' Environment.Exit ends the process at once without raising FormClosing, so this button
        ' asks no confirmation.
        Environment.Exit(0)
    End Sub

    Private Sub Form_closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim risposta As DialogResult = MessageBox.Show("Sei sicuro di voler uscire?", "Conferma uscita", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If risposta = DialogResult.No Then
            e.Cancel = True
        Else
            ' Environment.Exit ends the whole process, including game forms that are only hidden,
            ' not just this window.
            Environment.Exit(0)
        End If
    End Sub

    Private Sub Form_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Nothing is saved before the first show at start, so the designed size stays.
        If Me.Visible And Not (LayoutManager.LastState = FormWindowState.Normal And LayoutManager.LastSize.IsEmpty) Then
            ' A maximized or minimized state is applied alone; size and location matter only for a
            ' normal window.
            Me.WindowState = LayoutManager.LastState
            If LayoutManager.LastState = FormWindowState.Normal Then
                Me.Size = LayoutManager.LastSize
                If LayoutManager.HasLocation Then
                    ' Location is honoured on the first show only with a Manual start position;
                    ' otherwise the designed start position would override it.
                    Me.StartPosition = FormStartPosition.Manual
                    Me.Location = LayoutManager.LastLocation
                End If
            End If
        End If
    End Sub
End Class
