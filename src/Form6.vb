' Runs a timed subtraction drill. BtnVia_Click builds a new problem from the chosen level
' (livellogioco) and the current score. It stores the expected answer in risultato or
' risultatodecimale and opens the answer box. boxRisultato_KeyDown grades the typed answer on
' Enter, updates points, errors and feedback, and re-enables BtnVia. The two handlers share the
' form-level fields, so a problem must be generated before it can be graded. Timer1 counts play
' time, pauses while the form is inactive and stops when the game ends at 20 points.
Imports System.Media

Public Class Form6
    ''' <summary>
    ''' Correct answers so far; it picks the difficulty band tipo in BtnVia_Click and ends the game
    ''' when it reaches 20.
    ''' </summary>
    Private punti As Integer = 0
    Private errori As Integer = 0
    Private tempo As Integer = 0
    ''' <summary>
    ''' Selected level: 1 is integers with a minuend from 5000 to 9999, 2 is integers with a minuend
    ''' from 50000 to 99999, and 3 is decimal numbers.
    ''' </summary>
    Private livellogioco As Integer = 1
    ''' <summary>
    ''' Integer operands used directly in levels 1 and 2; level 3 uses minuendo and sottraendo only
    ''' as scaled intermediates when building decimals.
    ''' </summary>
    Private minuendo As Integer
    Private sottraendo As Integer
    ''' <summary>
    ''' Decimal operands and result; only level 3 grades against risultatodecimale.
    ''' </summary>
    Private minuendodecimale As Double
    Private sottraendodecimale As Double
    Private risultato As Integer
    Private risultatodecimale As Double
    ''' <summary>
    ''' tipo is the band chosen from punti: 1 below 5 points, 2 from 5 to 9, 3 from 10 to 14, and 4
    ''' from 15 on. sottotipo is a random 1 to 5 that picks the variant within the band.
    ''' </summary>
    Private tipo, sottotipo As Integer
    ''' <summary>
    ''' Random digits redrawn at the start of every round and combined into operands; their ranges
    ''' are set in BtnVia_Click.
    ''' </summary>
    Private numerobase As Integer = 1
    Private numerobase1 As Integer = 1
    Private numerobase2 As Integer = 1
    Private numerobase3 As Integer = 1
    Private numerobase4 As Integer = 1
    Private numerobase5 As Integer
    Private numerobase6 As Integer = 1
    Private sorteggio As New Random
    ''' <summary>
    ''' Parsed answer, read only by the level 3 tolerance check.
    ''' </summary>
    Private risposta As Double
    ''' <summary>
    ''' Place-value word shown in band 4 problems, singular when the count is 1 and plural
    ''' otherwise.
    ''' </summary>
    Private ordine As String
    ''' <summary>
    ''' Elapsed play time shown in LblTempo, advanced by Timer1_Tick.
    ''' </summary>
    Private minuti As Integer
    Private secondi As Integer
    ''' <summary>
    ''' True from load until the first round starts; form6_activated resumes the timer only once
    ''' this is False.
    ''' </summary>
    Private primovia As Boolean
    ''' <summary>
    ''' Set at 20 points so that reactivating the form does not restart the stopped timer.
    ''' </summary>
    Private finepartita As Boolean = False
    ''' <summary>
    ''' Sound switch checked before every sound call and toggled from the menu.
    ''' </summary>
    Private suoni As Boolean = True

    ''' <summary>
    ''' Saves this form's layout through LayoutManager, then shows Form1 and hides this form; hiding
    ''' keeps the instance, so score and time are still there if it is shown again.
    ''' </summary>
    Private Sub InformazioniSulProgrammaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformazioniSulProgrammaToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form1.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Ends the whole process at once, without the confirmation that closing the window asks for.
    ''' </summary>
    Private Sub EsciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EsciToolStripMenuItem.Click
        Environment.Exit(0)
    End Sub

    Private Sub Form_closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' No cancels the close; Yes terminates the whole process, hidden forms included.
        Dim result As DialogResult = MessageBox.Show("Sei sicuro di voler uscire?", "Conferma uscita", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.No Then
            e.Cancel = True
        Else
            Environment.Exit(0)
        End If
    End Sub

    Private Sub NumeriInteriEntro9999ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NumeriInteriEntro9999ToolStripMenuItem.Click
        ' Each level item stores its level and clears the check on the other two level items.
        livellogioco = 1
        NumeriInteriEntro99999ToolStripMenuItem.Checked = False
        NumeriDecimaliToolStripMenuItem.Checked = False
    End Sub

    Private Sub NumeriInteriEntro99999ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NumeriInteriEntro99999ToolStripMenuItem.Click
        livellogioco = 2
        NumeriInteriEntro9999ToolStripMenuItem.Checked = False
        NumeriDecimaliToolStripMenuItem.Checked = False
    End Sub

    Private Sub NumeriDecimaliToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NumeriDecimaliToolStripMenuItem.Click
        livellogioco = 3
        NumeriInteriEntro9999ToolStripMenuItem.Checked = False
        NumeriInteriEntro99999ToolStripMenuItem.Checked = False
    End Sub

    Private Sub PlaySoundFromResources(resStream As IO.UnmanagedMemoryStream)
        ' Any exception from loading or playing is swallowed, so a missing or unreadable sound
        ' never interrupts a round.
        Try
            Using player As New System.Media.SoundPlayer(resStream)
                player.Play()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PlayVictorySound()
        ' Short confirmation sound for a correct answer, played only when the resource is present.
        If My.Resources.conferma IsNot Nothing Then
            PlaySoundFromResources(My.Resources.conferma)
        End If
    End Sub

    ''' <summary>
    ''' Plays the vivaldi_estate resource; it is called only from the end-of-game branch in
    ''' boxRisultato_KeyDown.
    ''' </summary>
    Private Sub PlayVictorySound2()
        If My.Resources.applauso1 IsNot Nothing Then
            PlaySoundFromResources(My.Resources.vivaldi_estate)
        End If
    End Sub

    ''' <summary>
    ''' Sound for a wrong answer, played only when the resource is present.
    ''' </summary>
    Private Sub PlayFailureSound()
        If My.Resources.NO IsNot Nothing Then
            PlaySoundFromResources(My.Resources.NO)
        End If
    End Sub

    ''' <summary>
    ''' Starts a round: draws fresh digits, builds the operands and label text for the current level
    ''' and band, and computes the expected result for KeyDown to grade.
    ''' </summary>
    Private Sub BtnVia_Click(sender As Object, e As EventArgs) Handles BtnVia.Click
        Timer1.Enabled = True
        PicEsito.Visible = False
        LblConsegna.Visible = True
        LblGrazie.Visible = False
        Lblsotto.Visible = False
        ' The level, operation and info menus stay disabled while a problem is open, so neither
        ' the level nor the form can change between building a problem and grading it; KeyDown
        ' re-enables them.
        LivelliDiGiocoToolStripMenuItem.Enabled = False
        CambiaOperazioneToolStripMenuItem.Enabled = False
        InformazioniSulProgrammaToolStripMenuItem.Enabled = False

        ' primovia is cleared on the first round, which from then on lets form6_activated resume
        ' the timer.
        If primovia = True Then
            Timer1.Start()
            primovia = False
        End If

        BtnVia.Enabled = False
        PicAnimazione.Visible = True
        ' Next excludes its upper bound. numerobase, numerobase1 and numerobase2 range from 5 to
        ' 9. numerobase3 and numerobase4 range from 1 to 5, numerobase5 from 3 to 9, numerobase6
        ' from 1 to 15, and sottotipo from 1 to 5.
        numerobase = sorteggio.Next(5, 10)
        numerobase2 = sorteggio.Next(5, 10)
        numerobase1 = sorteggio.Next(5, 10)
        numerobase3 = sorteggio.Next(1, 6)
        numerobase4 = sorteggio.Next(1, 6)
        numerobase5 = sorteggio.Next(3, 10)
        numerobase6 = sorteggio.Next(1, 16)
        sottotipo = sorteggio.Next(1, 6)
        ' Every five points moves the player to the next band, and from 15 points on, band 4 is
        ' always used.
        If punti < 5 Then
            tipo = 1
        ElseIf punti >= 5 And punti < 10 Then
            tipo = 2
        ElseIf punti >= 10 And punti < 15 Then
            tipo = 3
        Else
            tipo = 4
        End If
        Select Case livellogioco
            Case 1
                ' Band 4 keeps this draw as its minuend; band 2 overwrites it and bands 1 and 3
                ' redraw it.
                minuendo = sorteggio.Next(5000, 10000)
                Select Case tipo
                    Case 1
                        minuendo = sorteggio.Next(5000, 10000)
                        ' sottotipo 5 falls to the Else, so 20 is subtracted.
                        If sottotipo = 1 Then
                            sottraendo = 1000
                        ElseIf sottotipo = 2 Then
                            sottraendo = 100
                        ElseIf sottotipo = 3 Then
                            sottraendo = 10
                        ElseIf sottotipo = 4 Then
                            sottraendo = 200
                        Else
                            sottraendo = 20
                        End If
                    Case 2
                        ' Operands are built digit by digit. With numerobase2 = 7, numerobase = 6,
                        ' numerobase4 = 3 and numerobase3 = 2, sottotipo 1 gives 7600 - 3200 =
                        ' 4400. The minuend's leading digit is 5 to 9 and the subtrahend's is 1 to
                        ' 5, so results never go below 0 (5500 - 5500). sottotipo 4 and 5 share
                        ' the Else.
                        If sottotipo = 1 Then
                            minuendo = numerobase2 * 1000 + numerobase * 100
                            sottraendo = numerobase4 * 1000 + numerobase3 * 100
                        ElseIf sottotipo = 2 Then
                            minuendo = numerobase2 * 1000 + numerobase1 * 100 + numerobase * 10 + numerobase5
                            sottraendo = numerobase4 * 100 + numerobase3
                        ElseIf sottotipo = 3 Then
                            minuendo = numerobase2 * 1000 + numerobase * 100
                            sottraendo = numerobase4 * 100 + numerobase3 * 10
                        Else
                            minuendo = numerobase2 * 1000 + numerobase * 10
                            sottraendo = numerobase4 * 1000 + numerobase3 * 10
                        End If
                    Case 3
                        minuendo = sorteggio.Next(5000, 10000)
                        ' sottotipo 2 and 3 both subtract 99; 4 and 5 both subtract 999.
                        If sottotipo = 1 Then
                            sottraendo = 9
                        ElseIf sottotipo = 2 Or sottotipo = 3 Then
                            sottraendo = 99
                        Else
                            sottraendo = 999
                        End If
                    Case 4
                        ' Band 4 gives the subtrahend as a count from 1 to 5 of one place value,
                        ' with the word in ordine. Here sottotipo 4 and 5 both mean thousands.
                        If sottotipo = 1 Then
                            sottraendo = numerobase3
                            ordine = "unità"
                        ElseIf sottotipo = 2 Then
                            sottraendo = numerobase3
                            If sottraendo = 1 Then
                                ordine = "decina"
                            Else
                                ordine = "decine"
                            End If
                        ElseIf sottotipo = 3 Then
                            sottraendo = numerobase3
                            If sottraendo = 1 Then
                                ordine = "centinaio"
                            Else
                                ordine = "centinaia"
                            End If
                        Else
                            sottraendo = numerobase3
                            If sottraendo = 1 Then
                                ordine = "migliaio"
                            Else
                                ordine = "migliaia"
                            End If
                        End If
                End Select
                ' The label shows the count and word before sottraendo is scaled to its real
                ' value. For example, minuendo 6420 with sottotipo 3 and count 4 is displayed as 4
                ' centinaia, becomes 400, and gives risultato 6020. sottotipo 1 (units) needs no
                ' scaling.
                If tipo = 4 Then
                    LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 22, FontStyle.Bold)
                    LblCalcolo.Text = String.Format("{0:N0} - {1} {2} =", minuendo, sottraendo, ordine)
                    If sottotipo = 2 Then
                        sottraendo = sottraendo * 10
                    End If
                    If sottotipo = 3 Then
                        sottraendo = sottraendo * 100
                    End If
                    If sottotipo = 4 Or sottotipo = 5 Then
                        sottraendo = sottraendo * 1000
                    End If
                Else
                    LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                    ' N0 inserts the current culture's group separators into both operands.
                    LblCalcolo.Text = String.Format("{0:N0} - {1:N0} =", minuendo, sottraendo)
                End If
            Case 2
                ' Same scheme as level 1, with every place value one step larger; bands 1, 3 and 4
                ' keep this minuend from 50000 to 99999.
                minuendo = sorteggio.Next(50000, 100000)
                Select Case tipo
                    Case 1
                        If sottotipo = 1 Then
                            sottraendo = 10
                        ElseIf sottotipo = 2 Then
                            sottraendo = 100
                        ElseIf sottotipo = 3 Then
                            sottraendo = 1000
                        ElseIf sottotipo = 4 Then
                            sottraendo = 10000
                        Else
                            sottraendo = 20000
                        End If
                    Case 2
                        ' With numerobase2 = 8, numerobase = 5, numerobase4 = 2 and numerobase3 =
                        ' 4, sottotipo 1 gives 85000 - 24000 = 61000; the leading digits keep the
                        ' result at 0 or above, as in level 1.
                        If sottotipo = 1 Then
                            minuendo = numerobase2 * 10000 + numerobase * 1000
                            sottraendo = numerobase4 * 10000 + numerobase3 * 1000
                        ElseIf sottotipo = 2 Then
                            minuendo = numerobase2 * 10000 + numerobase1 * 1000 + numerobase * 100 + numerobase5 * 10
                            sottraendo = numerobase4 * 1000 + numerobase3 * 10
                        ElseIf sottotipo = 3 Then
                            minuendo = numerobase2 * 10000 + numerobase * 1000
                            sottraendo = numerobase4 * 1000 + numerobase3 * 100
                        Else
                            minuendo = numerobase2 * 10000 + numerobase * 100
                            sottraendo = numerobase4 * 10000 + numerobase3 * 100
                        End If
                    Case 3
                        If sottotipo = 1 Then
                            sottraendo = 99
                        ElseIf sottotipo = 2 Or sottotipo = 3 Then
                            sottraendo = 999
                        Else
                            sottraendo = 9999
                        End If
                    Case 4
                        If sottotipo = 1 Then
                            sottraendo = numerobase3
                            ordine = "unità"
                        ElseIf sottotipo = 2 Then
                            sottraendo = numerobase3
                            If sottraendo = 1 Then
                                ordine = "decina"
                            Else
                                ordine = "decine"
                            End If
                        ElseIf sottotipo = 3 Then
                            sottraendo = numerobase3
                            If sottraendo = 1 Then
                                ordine = "centinaio"
                            Else
                                ordine = "centinaia"
                            End If
                        Else
                            ' At this level sottotipo 4 and 5 skip thousands and use tens of
                            ' thousands.
                            sottraendo = numerobase3
                            sottraendo = numerobase3
                            If sottraendo = 1 Then
                                ordine = "decina di migliaia"
                            Else
                                ordine = "decine di migliaia"
                            End If
                        End If
                End Select
                If tipo = 4 Then
                    ' The tens-of-thousands wording is the longest text, so it gets the smallest
                    ' font.
                    If sottotipo = 4 Or sottotipo = 5 Then
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 18, FontStyle.Bold)
                    Else
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 22, FontStyle.Bold)
                    End If
                    LblCalcolo.Text = String.Format("{0:N0} - {1} {2} =", minuendo, sottraendo, ordine)
                    If sottotipo = 2 Then
                        sottraendo = sottraendo * 10
                    ElseIf sottotipo = 3 Then
                        sottraendo = sottraendo * 100
                    ElseIf sottotipo = 4 Or sottotipo = 5 Then
                        ' Count 3 with sottotipo 4 becomes 30000, so 73500 minus 3 decine di
                        ' migliaia gives 43500.
                        sottraendo = sottraendo * 10000
                    End If
                Else
                    LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                    LblCalcolo.Text = String.Format("{0:N0} - {1:N0} =", minuendo, sottraendo)
                End If
            Case 3
                ' Level 3 works on the decimal fields; the integer fields serve only to assemble
                ' digits before dividing, and KeyDown grades this level with risultatodecimale
                ' alone.
                Select Case tipo
                    Case 1
                        ' A draw from 5000 to 9999 divided by 1000 gives a minuend from 5.000 to
                        ' 9.999. Each format shows the subtrahend with only its own decimals, e.g.
                        ' 7.482 - 0.02.
                        minuendodecimale = sorteggio.Next(5000, 10000) / 1000
                        If sottotipo = 1 Then
                            sottraendodecimale = 0.1
                            LblCalcolo.Text = String.Format("{0:N3} - {1:N1} =", minuendodecimale, sottraendodecimale)
                        ElseIf sottotipo = 2 Then
                            sottraendodecimale = 0.01
                            LblCalcolo.Text = String.Format("{0:N3} - {1:N2} =", minuendodecimale, sottraendodecimale)
                        ElseIf sottotipo = 3 Then
                            sottraendodecimale = 0.001
                            LblCalcolo.Text = String.Format("{0:N3} - {1:N3} =", minuendodecimale, sottraendodecimale)
                        ElseIf sottotipo = 4 Then
                            sottraendodecimale = 0.2
                            LblCalcolo.Text = String.Format("{0:N3} - {1:N1} =", minuendodecimale, sottraendodecimale)
                        Else
                            sottraendodecimale = 0.02
                            LblCalcolo.Text = String.Format("{0:N3} - {1:N2} =", minuendodecimale, sottraendodecimale)
                        End If
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                    Case 2
                        ' Built in tenths: a draw of 47 with numerobase 6 gives 476, or 47.6, and
                        ' a draw of 3 with numerobase3 2 gives 32, or 3.2; the answer is 44.4. The
                        ' minuend is at least 10.5 and the subtrahend at most 9.5, so the result
                        ' is positive.
                        minuendo = sorteggio.Next(10, 100) * 10 + numerobase
                        minuendodecimale = minuendo / 10
                        sottraendo = sorteggio.Next(1, 10) * 10 + numerobase3
                        sottraendodecimale = sottraendo / 10
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                        LblCalcolo.Text = String.Format("{0:N1} - {1:N1} =", minuendodecimale, sottraendodecimale)
                    Case 3
                        ' A draw of 25 with numerobase1 7 and numerobase3 3 gives 2573, so
                        ' sottotipo 1 and 2 ask 257.3 - 0.9 = 256.4. sottotipo 3 and 4 build a
                        ' hundredths minuend and subtract 0.99. sottotipo 5 subtracts 0.999, which
                        ' gives the result three decimals.
                        If sottotipo < 3 Then
                            minuendo = sorteggio.Next(10, 100) * 100 + numerobase1 * 10 + numerobase3
                            minuendodecimale = minuendo / 10
                            sottraendodecimale = 0.9
                            LblCalcolo.Text = String.Format("{0:N1} - {1:N1} =", minuendodecimale, sottraendodecimale)
                        ElseIf sottotipo = 3 Or sottotipo = 4 Then
                            minuendo = sorteggio.Next(10, 100) * 100 + numerobase4 * 10 + numerobase5
                            minuendodecimale = minuendo / 100
                            sottraendodecimale = 0.99
                            LblCalcolo.Text = String.Format("{0:N2} - {1:N2} =", minuendodecimale, sottraendodecimale)
                        Else
                            minuendo = sorteggio.Next(10, 100) * 100 + numerobase4 * 10 + numerobase2
                            minuendodecimale = minuendo / 100
                            sottraendodecimale = 0.999
                            LblCalcolo.Text = String.Format("{0:N2} - {1:N3} =", minuendodecimale, sottraendodecimale)
                        End If
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                    Case 4
                        ' The subtrahend starts as a count of tenths or hundredths and is
                        ' displayed with its word. The count is numerobase3 (1 to 5), or
                        ' numerobase6 (1 to 15) for sottotipo 4 and 5, and it is divided into its
                        ' real value after the label is set.
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 22, FontStyle.Bold)
                        If sottotipo = 1 Then
                            minuendo = sorteggio.Next(10, 100) * 100 + numerobase
                            minuendodecimale = minuendo / 10
                            sottraendodecimale = numerobase3
                            If sottraendodecimale = 1 Then
                                ordine = "decimo"
                            Else
                                ordine = "decimi"
                            End If
                            LblCalcolo.Text = String.Format("{0:N1} - {1:N0} {2} =", minuendodecimale, sottraendodecimale, ordine)
                        ElseIf sottotipo = 2 Then
                            ' A draw of 1 to 9 gives a minuend from 1.55 to 9.99 here; for
                            ' example, 376 / 100 = 3.76.
                            minuendo = sorteggio.Next(1, 10) * 100 + numerobase2 * 10 + numerobase
                            minuendodecimale = minuendo / 100
                            sottraendodecimale = numerobase3
                            If sottraendodecimale = 1 Then
                                ordine = "decimo"
                            Else
                                ordine = "decimi"
                            End If
                            LblCalcolo.Text = String.Format("{0:N2} - {1:N0} {2} =", minuendodecimale, sottraendodecimale, ordine)
                        ElseIf sottotipo = 3 Then
                            minuendo = sorteggio.Next(1, 10) * 100 + numerobase2 * 10 + numerobase
                            minuendodecimale = minuendo / 100
                            sottraendodecimale = numerobase3
                            If sottraendodecimale = 1 Then
                                ordine = "centesimo"
                            Else
                                ordine = "centesimi"
                            End If
                            LblCalcolo.Text = String.Format("{0:N2} - {1:N0} {2} =", minuendodecimale, sottraendodecimale, ordine)
                        Else
                            minuendo = sorteggio.Next(10, 100) * 100 + numerobase * 10 + numerobase2
                            minuendodecimale = minuendo / 100
                            sottraendodecimale = numerobase6
                            If sottraendodecimale = 1 Then
                                ordine = "centesimo"
                            Else
                                ordine = "centesimi"
                            End If
                            LblCalcolo.Text = String.Format("{0:N2} - {1:N0} {2} =", minuendodecimale, sottraendodecimale, ordine)
                        End If
                        ' sottotipo 1 and 2 count tenths and 3 to 5 count hundredths. For example,
                        ' 3.76 minus 4 centesimi becomes 3.76 - 0.04 = 3.72.
                        If sottotipo < 3 Then
                            sottraendodecimale = sottraendodecimale / 10
                        Else
                            sottraendodecimale = sottraendodecimale / 100
                        End If
                End Select
        End Select
        ' Both results are computed every round, but only one is graded: KeyDown reads risultato
        ' in levels 1 and 2 and risultatodecimale in level 3. The other may come from operands
        ' left over from earlier rounds.
        risultato = minuendo - sottraendo
        risultatodecimale = minuendodecimale - sottraendodecimale
        ' The box is emptied and focused so the answer can be typed at once; KeyDown disables it
        ' again after grading.
        BoxRisultato.Clear()
        BoxRisultato.Enabled = True
        BoxRisultato.Focus()

    End Sub

    Private Sub boxRisultato_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BoxRisultato.KeyDown
        ' Only Enter grades; SuppressKeyPress keeps the Enter key from reaching the text box.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Empty input is rejected without counting an error, and the round stays open for
            ' another try.
            If BoxRisultato.Text = "" Then
                MessageBox.Show("Inserisci un risultato prima di premere Invio.", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            PicAnimazione.Visible = False

            Dim testo As String = BoxRisultato.Text
            ' Dots are stripped so that an answer typed with dot group separators, such as 6.020,
            ' parses as 6020. A dot typed as a decimal point is removed as well, so a level 3
            ' answer keeps its fraction only with a different separator that the current culture
            ' accepts.
            Dim testoPulito As String = testo.Replace(".", "")

            ' A non-numeric entry is rejected without counting an error, and the waiting animation
            ' reappears.
            If Double.TryParse(testoPulito, risposta) Then
            Else
                MessageBox.Show("Scrivi un numero valido")
                BoxRisultato.Clear()
                PicAnimazione.Visible = True
                Return
            End If

            Select Case livellogioco
                Case 1, 2
                    ' Levels 1 and 2 compare the box's text with the integer risultato. On
                    ' success, the text is rewritten with group separators.
                    If BoxRisultato.Text = risultato Then
                        BoxRisultato.Text = String.Format("{0:N0}", risultato)
                        punti += 1
                        LblPunti.Text = String.Format("Punti: {0}", punti)
                        If suoni = True Then
                            PlayVictorySound()
                        End If
                        PicEsito.Image = My.Resources.TomRex2
                        ' At 20 points the end-of-game screen below takes over, so the approving
                        ' picture is shown only below that.
                        If punti < 20 Then
                            PicEsito.Visible = True
                        End If
                        LblConsegna.Visible = False
                        LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 29, FontStyle.Bold)
                        LblGrazie.Text = "Esatto! TomRex si congratula con te! "
                        LblGrazie.Visible = True
                        ' Lblsotto gets the same text as LblGrazie, which sits inside it after
                        ' Form6_Load.
                        Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 29, FontStyle.Bold)
                        Lblsotto.Text = "Esatto! TomRex si congratula con te! "
                        Lblsotto.Visible = True
                    Else
                        errori += 1
                        LblErrori.Text = String.Format("Errori: {0}", errori)
                        If suoni = True Then
                            PlayFailureSound()
                        End If
                        PicEsito.Image = My.Resources.TedRex2
                        PicEsito.Visible = True
                        LblConsegna.Visible = False
                        LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 29, FontStyle.Bold)
                        Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 29, FontStyle.Bold)
                        LblGrazie.Text = "Ahi Ahi! TedRex non è molto felice..."
                        LblGrazie.Visible = True
                        Lblsotto.Text = "Ahi Ahi! TedRex non è molto felice..."
                        Lblsotto.Visible = True
                        ' A wrong answer counts an error and reveals the correct result.
                        MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N0}", risultato), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Case 3
                    ' An absolute tolerance absorbs binary floating-point error in subtractions
                    ' such as 7.482 - 0.02. Every result here has at most three decimals, so it
                    ' stays below half a thousandth.
                    If Math.Abs(risposta - risultatodecimale) < 0.0005 Then
                        punti += 1
                        LblPunti.Text = String.Format("Punti: {0}", punti)
                        If suoni = True Then
                            PlayVictorySound()
                        End If
                        PicEsito.Image = My.Resources.TomRex2
                        PicEsito.Visible = True
                        LblConsegna.Visible = False
                        LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 29, FontStyle.Bold)
                        LblGrazie.Text = "Esatto! TomRex si congratula con te! "
                        LblGrazie.Visible = True
                        Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 29, FontStyle.Bold)
                        Lblsotto.Text = "Esatto! TomRex si congratula con te! "
                        Lblsotto.Visible = True
                    Else
                        errori += 1
                        LblErrori.Text = String.Format("Errori: {0}", errori)
                        If suoni = True Then
                            PlayFailureSound()
                        End If
                        PicEsito.Image = My.Resources.TedRex2
                        PicEsito.Visible = True
                        LblConsegna.Visible = False
                        LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 29, FontStyle.Bold)
                        LblGrazie.Text = "Ahi Ahi! TedRex non è molto felice..."
                        LblGrazie.Visible = True
                        Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 29, FontStyle.Bold)
                        Lblsotto.Text = "Ahi Ahi! TedRex non è molto felice..."
                        Lblsotto.Visible = True
                        ' The decimals shown follow each problem family: three for band 1 and one
                        ' for band 2. Band 3 shows one, two or three depending on sottotipo, and
                        ' band 4 always shows two.
                        If tipo = 1 Then
                            MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N3}", risultatodecimale), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                        If tipo = 2 Then
                            MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N1}", risultatodecimale), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                        If tipo = 3 And sottotipo < 3 Then
                            MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N1}", risultatodecimale), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                        If tipo = 3 And (sottotipo > 2 And sottotipo < 5) Then
                            MessageBox.Show(String.Format("Peccato! Ciao Hai fatto un errore! La risposta corretta è {0:N2}", risultatodecimale), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                        If tipo = 3 And sottotipo = 5 Then
                            MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N3}", risultatodecimale), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                        If tipo = 4 Then
                            MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N2}", risultatodecimale), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    End If
            End Select
            ' Closes the round: the box stays locked until BtnVia builds the next problem, and the
            ' menus disabled in BtnVia_Click come back.
            BoxRisultato.Enabled = False
            BtnVia.Enabled = True
            BtnVia.Focus()
            LivelliDiGiocoToolStripMenuItem.Enabled = True
            CambiaOperazioneToolStripMenuItem.Enabled = True
            InformazioniSulProgrammaToolStripMenuItem.Enabled = True
            ' Points rise by one per correct answer, so this branch fires when the 20th arrives;
            ' BtnVia is hidden at its end, so no further round can start.
            If punti = 20 Then
                finepartita = True
                ' Stopping the timer and setting finepartita together keep the final time fixed,
                ' even when the form is reactivated.
                Timer1.Stop()
                Me.BackgroundImage = My.Resources.sfondo_pollo
                If suoni = True Then
                    PlayVictorySound2()
                End If
                Panel1.Visible = False
                LblConsegna.Visible = False
                LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 36, FontStyle.Bold)
                Lblsotto.Visible = False
                LblGrazie.Visible = False
                PicEsito.Visible = False
                MessageBox.Show("Complimenti, hai raggiunto 20 punti! Vinci un SuperPollo allo spiedo che puoi offrire a questi SIMPATICI dinosauri! .", "Obiettivo raggiunto", MessageBoxButtons.OK, MessageBoxIcon.Information)
                MessageBox.Show("Gli invitati ti ringraziano per la cena! Sii felice... per questa volta non mangeranno te! .", "Obiettivo raggiunto", MessageBoxButtons.OK, MessageBoxIcon.Information)
                BtnVia.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the starting screen: level 1 is checked, the answer box is disabled until a problem
    ''' exists, the clock reads 00:00, and primovia is True so play time starts only with the first
    ''' round.
    ''' </summary>
    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BoxRisultato.Enabled = False
        PicAnimazione.Visible = False
        Me.BackgroundImage = My.Resources.sfondo_carivori
        NumeriInteriEntro99999ToolStripMenuItem.Checked = False
        NumeriDecimaliToolStripMenuItem.Checked = False
        NumeriInteriEntro9999ToolStripMenuItem.Checked = True
        LblConsegna.Visible = True
        PicEsito.Visible = False
        LblGrazie.Visible = False
        Lblsotto.Visible = False
        ' Making LblGrazie a child of Lblsotto at (3, 2) overlaps the two labels, which always
        ' receive the same text, with a small offset.
        LblGrazie.Parent = Lblsotto
        LblGrazie.Location = New Point(3, 2)
        minuti = 0
        secondi = 0
        primovia = True
        LblTempo.Text = String.Format("Tempo: {0:00}:{1:00}", minuti, secondi)
        LblPunti.Text = String.Format("Punti: {0}", punti)
        LblErrori.Text = String.Format("Errori: {0}", errori)
        BtnVia.Visible = True
        BtnVia.Enabled = True
        BtnVia.Focus()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick adds one second to the displayed time, rolling 60 seconds over into a minute.
        secondi += 1
        If secondi = 60 Then
            minuti += 1
            secondi = 0
        End If
        LblTempo.Text = String.Format("Tempo: {0:00}:{1:00}", minuti, secondi)
    End Sub

    Private Sub AddizioneToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles AddizioneToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form2.Show()
        Me.Hide()
    End Sub

    Private Sub IGrandiCarnivoriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IGrandiCarnivoriToolStripMenuItem.Click
        ' The information dialogs open modally, so this form deactivates while they are shown and
        ' its timer pauses.
        FrmCarnivori.ShowDialog()
    End Sub

    Private Sub SOSCalcoloToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SOSCalcoloToolStripMenuItem.Click
        addizione = False
        FrmHelp2.ShowDialog()
    End Sub

    Private Sub TourNelGiurassicoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TourNelGiurassicoToolStripMenuItem.Click
        FrmTour.ShowDialog()
    End Sub

    Private Sub MoltiplicazioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoltiplicazioneToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form7.Show()
        Me.Hide()
    End Sub

    Private Sub DivisioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DivisioneToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form12.Show()
        Me.Hide()
    End Sub

    Private Sub IstruzioniToolStripMenuItem_Click(sender As Object, e As EventArgs)
        FrmIstruzioni.ShowDialog()
    End Sub

    ''' <summary>
    ''' Losing activation pauses the clock, for example while a modal dialog or another window is in
    ''' front.
    ''' </summary>
    Private Sub form2_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub

    Private Sub form6_activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Resumes only once the first round has started and only before the game has ended.
        If primovia = False And finepartita = False Then
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub DisattivaSuoniToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DisattivaSuoniToolStripMenuItem.Click
        ' The menu text always names the action the next click will take.
        If suoni Then
            suoni = False
            DisattivaSuoniToolStripMenuItem.Text = "Attiva suoni"
        Else
            suoni = True
            DisattivaSuoniToolStripMenuItem.Text = "Disattiva suoni"
        End If
    End Sub

    Private Sub Form_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' When the form becomes visible, it takes its window state from LayoutManager. Size and
        ' location are applied only to a normal window, location only when LayoutManager has one,
        ' and StartPosition is set to Manual so that the location is used.
        If Me.Visible Then
            Me.WindowState = LayoutManager.LastState
            If LayoutManager.LastState = FormWindowState.Normal Then
                Me.Size = LayoutManager.LastSize
                If LayoutManager.HasLocation Then
                    Me.StartPosition = FormStartPosition.Manual
                    Me.Location = LayoutManager.LastLocation
                End If
            End If
        End If
    End Sub

End Class
