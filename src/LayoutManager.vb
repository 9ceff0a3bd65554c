''' <summary>
''' The window layout handed from one form to the next: the form that leaves saves it, and the
''' form that appears takes it back in its Form_VisibleChanged.
''' </summary>
Public Module LayoutManager
    Public LastState As FormWindowState = FormWindowState.Normal
    Public LastSize As Size
    Public LastLocation As Point
    Public HasLocation As Boolean = False

    Public Sub Salva(f As Form)
        LastState = f.WindowState
        ' A maximized or minimized window has no size of its own to keep.
        If f.WindowState = FormWindowState.Normal Then
            LastSize = f.Size
            LastLocation = f.Location
            HasLocation = True
        End If
    End Sub
End Module
