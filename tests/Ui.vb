Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs the tests' steps on one UI thread with its own message loop, as the program runs, so the
''' forms' default instances (My.Forms keeps one set a thread) are the program's own.
''' </summary>
Public Module Ui
    Private host As Control

    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                host = New Control()
                                host.CreateControl()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Runs the step on the UI thread and hands back its failure, if any.</summary>
    Public Sub Run(passo As Action)
        SyncLock GetType(Ui)
            If host Is Nothing Then Start()
        End SyncLock
        Dim errore As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            passo()
                        Catch ex As Exception
                            errore = ex
                        End Try
                    End Sub)
        If errore IsNot Nothing Then ExceptionDispatchInfo.Capture(errore).Throw()
    End Sub

    ''' <summary>Lets the window manager's and the timers' messages through for a while.</summary>
    Public Sub Attendi(Optional millisecondi As Integer = 300)
        Dim fine = DateTime.Now.AddMilliseconds(millisecondi)
        While DateTime.Now < fine
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Does azione while a timer watches for each modal window (a dialog or a MessageBox) that it
    ''' opens; gestisci gets that window and closes it. A failure in gestisci closes the window and
    ''' is thrown once azione is done. Returns the windows seen, in order.
    ''' </summary>
    Public Function ConModale(azione As Action, gestisci As Action(Of Form)) As List(Of Form)
        Dim visti As New List(Of Form)
        Dim errore As Exception = Nothing
        Dim prima As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible))
        Using orologio As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler orologio.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If f.Visible AndAlso f.Modal AndAlso Not prima.Contains(f) Then
                            prima.Add(f)
                            visti.Add(f)
                            Try
                                gestisci(f)
                            Catch ex As Exception
                                If errore Is Nothing Then errore = ex
                                f.DialogResult = DialogResult.Cancel
                            End Try
                        End If
                    Next
                End Sub
            orologio.Start()
            azione()
            orologio.Stop()
        End Using
        If errore IsNot Nothing Then ExceptionDispatchInfo.Capture(errore).Throw()
        Return visti
    End Function

    ''' <summary>
    ''' Does azione and answers each MessageBox it shows with risposta; returns their texts.
    ''' </summary>
    Public Function Messaggi(azione As Action, Optional risposta As DialogResult = DialogResult.OK) As List(Of String)
        Dim testi As New List(Of String)
        ConModale(azione, Sub(m)
                              testi.Add(CStr(m.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m)))
                              m.DialogResult = risposta
                          End Sub)
        Return testi
    End Function
End Module
