' Runs an addition drill: each press of BtnVia draws random digits and builds one sum whose style
' depends on the chosen level (integers up to four or five digits, or decimals) and on the score
' so far. The Enter handler of BoxRisultato then checks the typed answer against the stored
' result. The two handlers share the operand and result fields, so a round must be started before
' an answer can be judged, and BoxRisultato stays disabled between rounds to enforce that order.
' Score, errors and a minutes:seconds timer are kept in fields; reaching 20 points ends the game,
' stops the timer and hides the start button. Menu items switch level, toggle sounds, open help
' dialogs, or hand over to other forms after saving the window layout.
Imports System.IO
Imports System.Media

Public Class Form2
    ''' <summary>
    ''' Points decide which kind of sum BtnVia_Click builds, moving to the next kind every five
    ''' points, and reaching exactly 20 ends the game; the value only ever grows by one, so the
    ''' equality check is reached.
    ''' </summary>
    Private punti As Integer = 0
    Private errori As Integer = 0
    Private tempo As Integer = 0
    ''' <summary>
    ''' Game level: 1 and 2 are integer sums judged through risultato, and 3 is decimal sums judged
    ''' through risultatodecimale. It is set by the three level menu items.
    ''' </summary>
    Private livellogioco As Integer = 1

    ''' <summary>
    ''' Integer operands for levels 1 and 2. Level 3 does not assign them, so risultato is still
    ''' computed there from old values but is not read by the level 3 check.
    ''' </summary>
    Private primoaddendo As Integer
    Private secondoaddendo As Integer
    ''' <summary>
    ''' Decimal operands for level 3. The integer levels leave them unchanged, and risultatodecimale
    ''' is only checked when livellogioco is 3.
    ''' </summary>
    Private primoaddendodecimale As Double
    Private secondoaddendodecimale As Double
    Private risultato As Integer
    Private risultatodecimale As Double
    ''' <summary>
    ''' tipo is the kind of sum, from 1 to 4, derived from punti. sottotipo is a random variant from
    ''' 1 to 5 within that kind. The level 3 error message uses both to choose how many decimals to
    ''' show.
    ''' </summary>
    Private tipo As Integer
    Private sottotipo As Integer

    ''' <summary>
    ''' Digits redrawn at each round, with Random.Next excluding its upper bound: numerobase to
    ''' numerobase3 fall in 1..5, numerobase4 in 1..4, numerobase5 in 1..9 and numerobase6 in 1..15.
    ''' </summary>
    Private numerobase As Integer = 1
    Private numerobase2 As Integer = 1
    Private numerobase3 As Integer = 1
    Private numerobase4 As Integer = 1
    Private numerobase5 As Integer
    Private numerobase6 As Integer = 1
    Private sorteggio As New Random
    ''' <summary>
    ''' Answer parsed from BoxRisultato. Only the level 3 check compares against it; levels 1 and 2
    ''' compare the box text directly.
    ''' </summary>
    Private risposta As Double
    ''' <summary>
    ''' Place-value word, such as decine or centesimi, shown after the second operand in tipo 4
    ''' sums, where that operand is written as a count of the unit.
    ''' </summary>
    Private ordine As String

    ''' <summary>
    ''' Elapsed time shown in LblTempo. Timer1_Tick advances secondi and carries into minuti at 60.
    ''' </summary>
    Private minuti As Integer
    Private secondi As Integer
    ''' <summary>
    ''' True until the first round starts; while it is True, Me_activated does not enable the timer.
    ''' </summary>
    Private primovia As Boolean
    ''' <summary>
    ''' Becomes True at 20 points and keeps Me_activated from restarting the timer afterwards.
    ''' </summary>
    Private finepartita As Boolean = False
    ''' <summary>
    ''' When False, every Play call in the answer handler is skipped.
    ''' </summary>
    Private suoni As Boolean = True

    ''' <summary>
    ''' Ends the whole process at once, without the question asked in Form_closing.
    ''' </summary>
    Private Sub EsciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EsciToolStripMenuItem.Click
        Environment.Exit(0)
    End Sub

    ''' <summary>
    ''' Asks before closing. No cancels the close; Yes ends the whole process with Environment.Exit,
    ''' taking any other open or hidden forms with it.
    ''' </summary>
    Private Sub Form_closing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dim risposta As DialogResult = MessageBox.Show(
        "Sei sicuro di voler uscire?",
        "Conferma uscita",
        MessageBoxButtons.YesNo,
        MessageBoxIcon.Question)
        If risposta = DialogResult.No Then
            e.Cancel = True
        Else
            Environment.Exit(0)

        End If
    End Sub
    ''' <summary>
    ''' The three level items act like a radio group: each sets livellogioco and unchecks the other
    ''' two, while the clicked item's own check state is not touched by this code. Because the level
    ''' menu is locked during a round, a change takes effect at the next BtnVia press.
    ''' </summary>
    Private Sub NumeriInteriEntro9999ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NumeriInteriEntro9999ToolStripMenuItem.Click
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

    ''' <summary>
    ''' Plays a sound resource stream. Any exception from creating or playing the player is caught
    ''' and ignored, so a missing or unreadable sound does not interrupt the game.
    ''' </summary>
    Private Sub PlaySoundFromResources(ByVal resStream As UnmanagedMemoryStream)
            Try
                Using player As New Media.SoundPlayer(resStream)
                    player.Play()
                End Using
            Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Confirmation sound after a correct answer; the Nothing check skips playback when the
    ''' resource is absent.
    ''' </summary>
    Private Sub PlayVictorySound()
        If My.Resources.conferma IsNot Nothing Then
            PlaySoundFromResources(My.Resources.conferma)
        End If
    End Sub
    ''' <summary>
    ''' Sound for reaching 20 points, played from the end-game branch of the answer handler.
    ''' </summary>
    Private Sub PlayVictorySound2()
        If My.Resources.applauso1 IsNot Nothing Then
            PlaySoundFromResources(My.Resources.vivaldi_autunno)
        End If
    End Sub


    Private Sub PlayFailureSound()
        If My.Resources.NO IsNot Nothing Then
            PlaySoundFromResources(My.Resources.NO)
        End If
    End Sub
    ''' <summary>
    ''' Starts one round. It shows the round UI, keeps the timer running and locks the menus that
    ''' change level, operation or form, so the stored sum cannot change mid-round. It then draws
    ''' new digits, builds the sum for livellogioco and tipo, writes it to LblCalcolo and stores the
    ''' result. The round ends in boxRisultato_KeyDown, which re-enables these controls.
    ''' </summary>
    Private Sub BtnVia_Click(sender As Object, e As EventArgs) Handles BtnVia.Click
        PicAnimazione.Visible = True
        Timer1.Enabled = True

        PicEsito.Visible = False
        LblConsegna.Visible = True
        LblGrazie.Visible = False
        Lblsotto.Visible = False

        LivelliDiGiocoToolStripMenuItem.Enabled = False
        CambiaOperazioneToolStripMenuItem.Enabled = False
        InformazioniSulProgrammaToolStripMenuItem.Enabled = False
        ' Only the first round calls Start; later rounds rely on Timer1.Enabled above. Turning
        ' primovia False also lets Me_activated resume the timer when the window regains focus.
        If primovia = True Then
            Timer1.Start()

            primovia = False
        End If
        ' Stays disabled until the answer is judged, so a second press cannot redraw the operands
        ' while an answer is pending.
        BtnVia.Enabled = False
        '  sorteggio casuale delle cifre da usare nei calcoli
        numerobase = sorteggio.Next(1, 6)
        numerobase2 = sorteggio.Next(1, 6)
        numerobase3 = sorteggio.Next(1, 6)
        numerobase4 = sorteggio.Next(1, 5)
        numerobase5 = sorteggio.Next(1, 10)
        numerobase6 = sorteggio.Next(1, 16)
        ' sottotipo picks one of five variants inside each kind. Some branches below share a
        ' variant; for example, 2 and 3 both add 99 in level 1 tipo 3.
        sottotipo = sorteggio.Next(1, 6)
        ' sorteggio del tipo di calcolo da destinare all'utente
        If punti < 5 Then
            ' Kind of sum by score: 0–4 points give tipo 1, 5–9 give tipo 2, 10–14 give tipo 3,
            ' and 15 or more give tipo 4.
            tipo = 1
        ElseIf punti >= 5 And punti < 10 Then
            tipo = 2
        ElseIf punti >= 10 And punti < 15 Then
            tipo = 3
        Else
            tipo = 4
        End If
        Select Case livellogioco
            Case Is = 1


                ' Random first operand from 900 to 4999. Tipo 1, 3 and 4 use it as drawn; tipo 2
                ' replaces it with a number composed from digits.
                primoaddendo = sorteggio.Next(900, 5000)
                Select Case tipo
                    Case Is = 2
                        If sottotipo = 1 Then
                            ' Both operands are built from single digits placed at chosen orders.
                            ' For example, numerobase2 3, numerobase 4, numerobase4 2 and
                            ' numerobase3 5 give 3400 + 2500 = 5900.
                            primoaddendo = (numerobase2 * 1000) + (numerobase * 100)
                            secondoaddendo = (numerobase4 * 1000) + (numerobase3 * 100)
                        ElseIf sottotipo = 2 Then
                            primoaddendo = (numerobase2 * 1000) + (numerobase * 10)
                            secondoaddendo = (numerobase4 * 1000) + (numerobase3 * 10)
                        ElseIf sottotipo = 3 Then
                            primoaddendo = (numerobase2 * 1000) + (numerobase * 100)
                            secondoaddendo = (numerobase4 * 100) + (numerobase3 * 10)
                        Else
                            ' Variants 4 and 5 both land here: for example, 3004 + 250 pairs
                            ' thousands and units with hundreds and tens.
                            primoaddendo = (numerobase2 * 1000) + (numerobase)
                            secondoaddendo = (numerobase4 * 100) + (numerobase3 * 10)
                        End If
                    ' Adds a round number (10, 100, 200, 1000 or 2000) to the random first
                    ' operand.
                    Case Is = 1
                        If sottotipo = 1 Then
                            secondoaddendo = 10
                        ElseIf sottotipo = 2 Then
                            secondoaddendo = 100
                        ElseIf sottotipo = 3 Then
                            secondoaddendo = 200
                        ElseIf sottotipo = 4 Then
                            secondoaddendo = 1000
                        Else
                            secondoaddendo = 2000
                        End If
                    ' Adds 9, 99 or 999, which causes a carry unless the matching low digits of
                    ' the first operand are all zero.
                    Case Is = 3
                        If sottotipo = 1 Then
                            secondoaddendo = 9
                        ElseIf sottotipo = 2 Or sottotipo = 3 Then
                            secondoaddendo = 99
                        Else
                            secondoaddendo = 999
                        End If
                    ' The second operand is a count from 1 to 5 of a unit, and ordine holds the
                    ' unit word, singular when the count is 1. Variant 5 falls into the thousands
                    ' branch too.
                    Case Is = 4
                        If sottotipo = 1 Then
                            secondoaddendo = numerobase
                            ordine = "unità"
                        ElseIf sottotipo = 2 Then
                            secondoaddendo = numerobase
                            If secondoaddendo = 1 Then
                                ordine = "decina"
                            Else
                                ordine = "decine"
                            End If
                        ElseIf sottotipo = 3 Then
                            secondoaddendo = numerobase
                            If secondoaddendo = 1 Then
                                ordine = "centinaio"
                            Else
                                ordine = "centinaia"
                            End If
                        Else
                            secondoaddendo = numerobase
                            If secondoaddendo = 1 Then
                                ordine = "migliaio"
                            Else
                                ordine = "migliaia"
                            End If
                        End If
                End Select
                If tipo = 4 Then
                    LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 22, FontStyle.Bold)
                    LblCalcolo.Text = $"{primoaddendo:N0} + {secondoaddendo} {ordine} ="
                    ' Scaling happens after the label is written, so the label shows the count
                    ' while risultato uses the value. For example, 3 decine becomes 30 and 2
                    ' migliaia becomes 2000; variant 1 (unità) stays as drawn.
                    If sottotipo = 2 Then secondoaddendo *= 10
                    If sottotipo = 3 Then secondoaddendo *= 100
                    If sottotipo = 4 Or sottotipo = 5 Then secondoaddendo *= 1000
                Else
                    LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                    LblCalcolo.Text = $"{primoaddendo:N0} + {secondoaddendo:N0} ="
                End If

            Case Is = 2


                ' Level 2 works one order of magnitude higher, with a first operand from 9000 to
                ' 49999. Here tipo 1 builds composed numbers and tipo 2 adds a round number, the
                ' reverse of level 1.
                primoaddendo = sorteggio.Next(9000, 50000)
                Select Case tipo
                    Case Is = 1
                        If sottotipo = 1 Then
                            ' For example, numerobase2 3, numerobase 4, numerobase4 2 and
                            ' numerobase3 5 give 34000 + 25000 = 59000. Variants 4 and 5 share the
                            ' Else branch.
                            primoaddendo = (numerobase2 * 10000) + (numerobase * 1000)
                            secondoaddendo = (numerobase4 * 10000) + (numerobase3 * 1000)
                        ElseIf sottotipo = 2 Then
                            primoaddendo = (numerobase2 * 10000) + (numerobase * 100)
                            secondoaddendo = (numerobase4 * 10000) + (numerobase3 * 100)
                        ElseIf sottotipo = 3 Then
                            primoaddendo = (numerobase2 * 10000) + (numerobase * 1000)
                            secondoaddendo = (numerobase4 * 1000) + (numerobase3 * 100)
                        Else
                            primoaddendo = (numerobase2 * 10000) + (numerobase * 10)
                            secondoaddendo = (numerobase4 * 1000) + (numerobase3 * 100)
                        End If
                    ' Adds a round number from 100 up to 20000.
                    Case Is = 2
                        If sottotipo = 1 Then
                            secondoaddendo = 100
                        ElseIf sottotipo = 2 Then
                            secondoaddendo = 1000
                        ElseIf sottotipo = 3 Then
                            secondoaddendo = 2000
                        ElseIf sottotipo = 4 Then
                            secondoaddendo = 10000
                        Else
                            secondoaddendo = 20000
                        End If
                    ' Adds 99, 999 or 9999, carrying unless the matching low digits are zero.
                    Case Is = 3
                        If sottotipo = 1 Then
                            secondoaddendo = 99
                        ElseIf sottotipo = 2 Or sottotipo = 3 Then
                            secondoaddendo = 999
                        Else
                            secondoaddendo = 9999
                        End If
                    ' Same count-of-unit sums as level 1; the count is scaled to its value after
                    ' the label is written.
                    Case Is = 4
                        If sottotipo = 1 Then
                            secondoaddendo = numerobase
                            ordine = "unità"
                        ElseIf sottotipo = 2 Then
                            secondoaddendo = numerobase
                            If secondoaddendo = 1 Then
                                ordine = "decina"
                            Else
                                ordine = "decine"
                            End If
                        ElseIf sottotipo = 3 Then
                            secondoaddendo = numerobase
                            If secondoaddendo = 1 Then
                                ordine = "centinaio"
                            Else
                                ordine = "centinaia"
                            End If
                        Else
                            secondoaddendo = numerobase
                            If secondoaddendo = 1 Then
                                ordine = "migliaio"
                            Else
                                ordine = "migliaia"
                            End If
                        End If
                End Select
                If tipo = 4 Then
                    LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 22, FontStyle.Bold)
                    LblCalcolo.Text = $"{primoaddendo:N0} + {secondoaddendo} {ordine} ="
                    If sottotipo = 2 Then
                        secondoaddendo *= 10
                    ElseIf sottotipo = 3 Then
                        secondoaddendo *= 100
                    ElseIf sottotipo = 4 Or sottotipo = 5 Then
                        secondoaddendo *= 1000
                    End If
                Else
                    LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                    LblCalcolo.Text = $"{primoaddendo:N0} + {secondoaddendo:N0} ="
                End If

            Case Is = 3


                ' Level 3 builds each decimal operand as an integer and then divides it, so the
                ' divisor fixes the number of decimals. Using numerobase5 (1..9) as the last digit
                ' keeps the final decimal nonzero, so the formatted precision matches the value.
                Select Case tipo
                    Case Is = 1


                        If sottotipo = 1 Then
                            ' For example, a draw of 47 with numerobase5 6 gives 47*10+6 = 476,
                            ' then /10 gives 47.6, and the sum is 47.7.
                            primoaddendodecimale = sorteggio.Next(10, 100) * 10 + numerobase5
                            primoaddendodecimale /= 10
                            secondoaddendodecimale = 0.1
                            LblCalcolo.Text = $"{primoaddendodecimale:N1} + 0,1 ="

                        ElseIf sottotipo = 2 Then
                            ' Same integer divided by 100, which adds to the tenths of a
                            ' two-decimal number: 4.76 + 0.1 = 4.86.
                            primoaddendodecimale = sorteggio.Next(10, 100) * 10 + numerobase5
                            primoaddendodecimale /= 100
                            secondoaddendodecimale = 0.1
                            LblCalcolo.Text = $"{primoaddendodecimale:N2} + 0,1 ="

                        ElseIf sottotipo = 3 Then
                            primoaddendodecimale = sorteggio.Next(10, 100) * 10 + numerobase5
                            primoaddendodecimale /= 100
                            secondoaddendodecimale = 0.01
                            LblCalcolo.Text = $"{primoaddendodecimale:N2} + 0,01 ="

                        ElseIf sottotipo = 4 Then
                            ' Three decimals: a draw of 523 with numerobase5 7 gives 5237/1000 =
                            ' 5.237. Variant 4 adds 0.01 and variant 5 adds 0.001.
                            primoaddendodecimale = sorteggio.Next(100, 1000) * 10 + numerobase5
                            primoaddendodecimale /= 1000
                            secondoaddendodecimale = 0.01
                            LblCalcolo.Text = $"{primoaddendodecimale:N3} + 0,01 ="

                        Else
                            primoaddendodecimale = sorteggio.Next(100, 1000) * 10 + numerobase5
                            primoaddendodecimale /= 1000
                            secondoaddendodecimale = 0.001
                            LblCalcolo.Text = $"{primoaddendodecimale:N3} + 0,001 ="

                        End If
                    Case Is = 2


                        ' For example, 35*100 + 2*10 + 7 = 3527 gives 35.27. The second operand is
                        ' 1 to 80 hundredths, from 0.01 to 0.80.
                        primoaddendodecimale = sorteggio.Next(10, 100) * 100 + numerobase4 * 10 + numerobase5
                        primoaddendodecimale /= 100
                        secondoaddendodecimale = sorteggio.Next(1, 81)
                        secondoaddendodecimale /= 100
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                        LblCalcolo.Text = $"{primoaddendodecimale:N2} + {secondoaddendodecimale:N2} ="


                    Case Is = 3


                        If sottotipo < 3 Then
                            ' Tenths plus 0.9 for variants 1 and 2: 35*100 + 7 = 3507 gives 350.7,
                            ' and 350.7 + 0.9 = 351.6.
                            primoaddendodecimale = sorteggio.Next(10, 100) * 100 + numerobase5
                            primoaddendodecimale /= 10
                            secondoaddendodecimale = 0.9
                            LblCalcolo.Text = $"{primoaddendodecimale:N1} + 0,9 ="

                        ElseIf sottotipo = 3 Or sottotipo = 4 Then
                            ' Hundredths plus 0.99 for variants 3 and 4: 3527/100 = 35.27, for a
                            ' total of 36.26.
                            primoaddendodecimale = sorteggio.Next(10, 100) * 100 + numerobase4 * 10 + numerobase5
                            primoaddendodecimale /= 100
                            secondoaddendodecimale = 0.99
                            LblCalcolo.Text = $"{primoaddendodecimale:N2} + 0,99 ="

                        Else
                            ' The same digits divided by 1000 give three decimals, for example
                            ' 3.527 + 0.999 = 4.526.
                            primoaddendodecimale = sorteggio.Next(10, 100) * 100 + numerobase4 * 10 + numerobase5
                            primoaddendodecimale /= 1000
                            secondoaddendodecimale = 0.999
                            LblCalcolo.Text = $"{primoaddendodecimale:N3} + 0,999 ="

                        End If
                        ' The font is set after the text here. Tipo 1 sets no font, so it keeps
                        ' the size left by the previous round.
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                    Case Is = 4
                        ' The second operand is a count from 1 to 15 of tenths (variants 1 to 3)
                        ' or hundredths (variants 4 and 5), shown with its unit word. The count
                        ' becomes a decimal value only after the label is written.
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 22, FontStyle.Bold)
                        If sottotipo <= 3 Then
                            primoaddendodecimale = sorteggio.Next(10, 100) * 100 + numerobase5
                            primoaddendodecimale /= 10
                            secondoaddendodecimale = numerobase6
                            If secondoaddendodecimale = 1 Then
                                ordine = "decimo"
                            Else
                                ordine = "decimi"
                            End If
                            LblCalcolo.Text = $"{primoaddendodecimale:N1} + {secondoaddendodecimale:N0} {ordine} ="
                        ElseIf sottotipo = 3 Then
                            primoaddendodecimale = sorteggio.Next(10, 100) * 100 + numerobase5
                            primoaddendodecimale /= 10
                            secondoaddendodecimale = numerobase6
                            If secondoaddendodecimale = 1 Then
                                ordine = "centesimo"
                            Else
                                ordine = "centesimi"
                            End If
                            LblCalcolo.Text = $"{primoaddendodecimale:N1} + {secondoaddendodecimale:N0} {ordine} ="
                        Else
                            ' Two decimals: 35*1000 + 7 = 35007 gives 350.07, and 12 centesimi
                            ' become 0.12, for a sum of 350.19.
                            primoaddendodecimale = sorteggio.Next(10, 100) * 1000 + numerobase5
                            primoaddendodecimale /= 100
                            secondoaddendodecimale = numerobase6
                            If secondoaddendodecimale = 1 Then
                                ordine = "centesimo"
                            Else
                                ordine = "centesimi"
                            End If
                            LblCalcolo.Text = $"{primoaddendodecimale:N2} + {secondoaddendodecimale:N0} {ordine} ="
                        End If

                        ' Converts the count to its value with the same split as the branches
                        ' above: 12 decimi become 1.2 and 12 centesimi become 0.12.
                        If sottotipo <= 3 Then
                            secondoaddendodecimale /= 10
                        Else
                            secondoaddendodecimale /= 100
                        End If

                End Select
        End Select
        ' Both results are computed every round, but the answer check reads only the one that
        ' matches livellogioco. The level cannot change mid-round, so the stale operands of the
        ' other level do not affect scoring.
        risultato = primoaddendo + secondoaddendo
        risultatodecimale = primoaddendodecimale + secondoaddendodecimale
        ' Enabling and focusing the box opens the answer step; boxRisultato_KeyDown disables it
        ' again once the answer is judged.
        BoxRisultato.Clear()
        BoxRisultato.Enabled = True
        BoxRisultato.Focus()

    End Sub

    ''' <summary>
    ''' Judges the answer on Enter. Empty or unparsable text is rejected without ending the round.
    ''' Otherwise it updates points or errors, sound, images and messages, then re-enables BtnVia
    ''' and the menus for the next round and checks for the 20-point end.
    ''' </summary>
    Private Sub boxRisultato_KeyDown(sender As Object, e As KeyEventArgs) Handles BoxRisultato.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'Impedisce il bip di Windows

            'Controllo se la textbox è vuota
            If BoxRisultato.Text = "" Then
                ' Return leaves the box enabled and the round open, so the player can retype.
                MessageBox.Show("Inserisci un risultato prima di premere Invio.", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            PicAnimazione.Visible = False
            Dim risult As String = BoxRisultato.Text
            ' Dots are stripped before Double.TryParse, which reads the current culture. With a
            ' culture that uses '.' for groups and ',' for decimals, as the level 3 labels write
            ' them, "1.234,5" becomes 1234,5.
            Dim testosenzapunto As String = risult.Replace(".", "")

            ' Provo a convertire la stringa nella variabile
            If Double.TryParse(testosenzapunto, risposta) Then

            Else

                ' An unparsable answer clears the box but leaves the round open, and no point or
                ' error is counted.
                MessageBox.Show("Scrivi un numero valido")
                BoxRisultato.Clear()

                Exit Sub
            End If

            ' conforntanto la risspsta corretta controllo se è giusto o sbagliato il numero inserito

            Select Case livellogioco
                Case 1, 2
                    ' Compares the box text itself with risultato, not the parsed risposta. On
                    ' success, the box is rewritten in N0 format.
                    If BoxRisultato.Text = risultato Then
                        BoxRisultato.Text = $"{risultato:N0}"
                        punti += 1
                        LblPunti.Text = $"Punti: {punti}"
                        If suoni Then PlayVictorySound()
                        PicEsito.Image = My.Resources.bronto_ok2
                        ' At the 20th point, the end-game branch below takes over the display, so
                        ' the result picture is not shown.
                        If punti < 20 Then PicEsito.Visible = True
                        LblConsegna.Visible = False

                        ' LblGrazie and Lblsotto always receive the same text and size; Form2_Load
                        ' nests one inside the other.
                        LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 32, FontStyle.Bold)
                        LblGrazie.Text = "E vai! Dino ti fa i complimenti!"
                        LblGrazie.Visible = True
                        Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 32, FontStyle.Bold)
                        Lblsotto.Text = "E vai! Dino ti fa i complimenti!"
                        Lblsotto.Visible = True
                    Else
                        errori += 1
                        LblErrori.Text = $"Errori: {errori}"
                        If suoni Then PlayFailureSound()
                        PicEsito.Image = My.Resources.stego_ko2
                        PicEsito.Visible = True
                        LblConsegna.Visible = False

                        LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 30, FontStyle.Bold)
                        LblGrazie.Text = "Ahi Ahi! Stego ci è rimasto male!"
                        Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 30, FontStyle.Bold)
                        Lblsotto.Text = "Ahi Ahi! Stego ci è rimasto male!"
                        LblGrazie.Visible = True
                        Lblsotto.Visible = True
                        MessageBox.Show($"Peccato! Hai fatto un errore! La risposta corretta è {risultato:N0}", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Case Is = 3
                    ' The tolerance absorbs Double rounding: 0.1 + 0.2 gives 0.30000000000000004,
                    ' not 0.3. It stays below half a thousandth, as results have up to three
                    ' decimals.
                    If Math.Abs(risposta - risultatodecimale) < 0.0005 Then
                        punti += 1
                        LblPunti.Text = $"Punti: {punti}"
                        If suoni Then PlayVictorySound()
                        PicEsito.Image = My.Resources.bronto_ok2
                        PicEsito.Visible = True
                        LblConsegna.Visible = False

                        LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 32, FontStyle.Bold)
                        LblGrazie.Text = "E vai! Dino ti fa i complimenti!"
                        LblGrazie.Visible = True
                        Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 32, FontStyle.Bold)
                        Lblsotto.Text = "E vai! Dino ti fa i complimenti!"
                        Lblsotto.Visible = True
                    Else
                        errori += 1
                        LblErrori.Text = $"Errori: {errori}"
                        If suoni Then PlayFailureSound()
                        PicEsito.Image = My.Resources.stego_ko2
                        PicEsito.Visible = True
                        LblConsegna.Visible = False

                        LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 30, FontStyle.Bold)
                        LblGrazie.Text = "Ahi Ahi! Stego ci è rimasto male!"
                        LblGrazie.Visible = True
                        Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 30, FontStyle.Bold)
                        Lblsotto.Text = "Ahi Ahi! Stego ci è rimasto male!"
                        Lblsotto.Visible = True
                        ' Exactly one of the following messages fires for each tipo and sottotipo
                        ' pair, with the decimals chosen by the pair. For example, tipo 1 variants
                        ' 4 and 5 and tipo 3 variant 5 show three decimals, while every tipo 4
                        ' variant shows two.
                        If tipo = 1 And sottotipo = 1 Then
                            MessageBox.Show(
                                $"Peccato! Hai fatto un errore! La risposta corretta è {risultatodecimale:N1}",
        "Errore",
        MessageBoxButtons.OK,
        MessageBoxIcon.Error
    )
                        End If
                        If tipo = 2 Or (tipo = 1 And (sottotipo = 2 Or sottotipo = 3)) Then
                            MessageBox.Show(
                                $"Peccato! Hai fatto un errore! La risposta corretta è {risultatodecimale:N2}",
        "Errore",
        MessageBoxButtons.OK,
        MessageBoxIcon.Error
    )
                        End If
                        If tipo = 3 And (sottotipo = 1 Or sottotipo = 2) Then
                            MessageBox.Show(
                                $"Peccato! Hai fatto un errore! La risposta corretta è {risultatodecimale:N1}",
        "Errore",
        MessageBoxButtons.OK,
        MessageBoxIcon.Error
    )
                        End If
                        If tipo = 3 And (sottotipo = 3 Or sottotipo = 4) Then
                            MessageBox.Show(
                                $"Peccato! Hai fatto un errore! La risposta corretta è {risultatodecimale:N2}",
        "Errore",
        MessageBoxButtons.OK,
        MessageBoxIcon.Error
    )
                        End If
                        If (tipo = 3 And sottotipo = 5) Or (tipo = 1 And sottotipo > 3) Then
                            MessageBox.Show(
                                $"Peccato! Hai fatto un errore! La risposta corretta è {risultatodecimale:N3}",
        "Errore",
        MessageBoxButtons.OK,
        MessageBoxIcon.Error
    )
                        End If
                        If tipo = 4 Then
                            MessageBox.Show(
                                $"Peccato! Hai fatto un errore! La risposta corretta è {risultatodecimale:N2}",
        "Errore",
        MessageBoxButtons.OK,
        MessageBoxIcon.Error
    )
                        End If

                    End If
            End Select

            ' predisposizione per il calcolo successivo
            BoxRisultato.Enabled = False
            ' The round is over, so BtnVia and the menus locked at its start become available
            ' again.
            BtnVia.Enabled = True
            BtnVia.Focus()
            LivelliDiGiocoToolStripMenuItem.Enabled = True
            CambiaOperazioneToolStripMenuItem.Enabled = True
            InformazioniSulProgrammaToolStripMenuItem.Enabled = True


            ' Game end at 20 points. finepartita stops Me_activated from restarting the timer, and
            ' hiding BtnVia prevents further rounds; points and errors are not reset here.
            If punti = 20 Then
                finepartita = True
                Timer1.Stop()
                If suoni Then PlayVictorySound2()
                Me.BackgroundImage = My.Resources.sfondo_insalatona
                PicAnimazione.Visible = False
                Panel1.Visible = False
                PicEsito.Visible = False
                LblConsegna.Visible = False
                LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 36, FontStyle.Bold)
                LblGrazie.Text = "Grazie per l'invito a pranzo!"
                Lblsotto.Text = "Grazie per l'invito a pranzo!"
                LblGrazie.Visible = True
                Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 36, FontStyle.Bold)
                Lblsotto.Visible = True
                MessageBox.Show(
        "Complimenti, hai raggiunto 20 punti! Vinci una zuppiera con insalatona di felci e bacche. Gli amici dinosauri ti sono molto grati! .",
        "Obiettivo raggiunto",
        MessageBoxButtons.OK,
        MessageBoxIcon.Asterisk
    )
                BtnVia.Visible = False
            End If


        End If
    End Sub
    ''' <summary>
    ''' Sets up the initial screen: only BtnVia is usable, and the answer box stays disabled until a
    ''' round starts. The level 1 menu item is marked checked, matching the initial livellogioco of
    ''' 1.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PicAnimazione.Visible = False
        BoxRisultato.Enabled = False
        Lblsotto.Visible = False
        ' LblGrazie becomes a child of Lblsotto at a small offset. Since both labels receive the
        ' same text, the message is drawn twice with a slight shift, and hiding Lblsotto also
        ' hides LblGrazie.
        LblGrazie.Parent = Lblsotto
        LblGrazie.Location = New Point(3, 2)
        Me.BackgroundImage = My.Resources.sfondo_erbivori
        NumeriInteriEntro99999ToolStripMenuItem.Checked = False
        NumeriDecimaliToolStripMenuItem.Checked = False
        NumeriInteriEntro9999ToolStripMenuItem.Checked = True
        LblGrazie.Visible = False
        Panel1.Visible = True
        LblConsegna.Visible = True
        PicEsito.Visible = False
        minuti = 0
        secondi = 0
        ' While primovia is True, the first BtnVia press calls Timer1.Start, and Me_activated does
        ' not start the timer before that.
        primovia = True
        LblTempo.Text = $"Tempo: {minuti:00}:{secondi:00}"
        LblPunti.Text = $"Punti: {punti}"
        LblErrori.Text = $"Errori: {errori}"
        BtnVia.Visible = True
        BtnVia.Enabled = True
        BtnVia.Focus()
    End Sub
    ''' <summary>
    ''' Each tick counts as one second in the display; secondi wraps at 60 and carries into minuti.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        secondi += 1

        If secondi = 60 Then
            minuti += 1
            secondi = 0
        End If

        LblTempo.Text = $"Tempo: {minuti:00}:{secondi:00}"
    End Sub

    ''' <summary>
    ''' Sets the shared addizione flag before opening FrmHelp2 modally.
    ''' </summary>
    Private Sub SOSCalcoloToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SOSCalcoloToolStripMenuItem.Click
        addizione = True
        FrmHelp2.ShowDialog()
    End Sub

    Private Sub IGrandiErbivoriToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles IGrandiErbivoriToolStripMenuItem1.Click
        FrmErbivori.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each operation switch saves this form's layout through LayoutManager, shows the other form
    ''' and hides this one. The form stays loaded, so its score, level and timer fields persist when
    ''' it is shown again.
    ''' </summary>
    Private Sub SottrazioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SottrazioneToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form6.Show()
        Hide()
    End Sub

    Private Sub TourNelGiurassicoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TourNelGiurassicoToolStripMenuItem.Click
        FrmTour.ShowDialog()
    End Sub

    Private Sub DivisioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DivisioneToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form12.Show()
        Hide()
    End Sub

    Private Sub MoltiplicazioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoltiplicazioneToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form7.Show()
        Hide()
    End Sub

    ''' <summary>
    ''' The timer pauses while the window is inactive, so time spent in modal dialogs or other forms
    ''' is not counted.
    ''' </summary>
    Private Sub form2_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Resumes the timer only after the first round has started and before the game has ended.
    ''' </summary>
    Private Sub Me_activated(sender As Object, e As EventArgs) Handles Me.Activated
        If primovia = False And finepartita = False Then Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' The menu text names the action the next click will perform.
    ''' </summary>
    Private Sub DisattivaSuoniToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DisattivaSuoniToolStripMenuItem.Click
        If suoni Then
            suoni = False
            DisattivaSuoniToolStripMenuItem.Text = "Attiva suoni"
        Else
            suoni = True
            DisattivaSuoniToolStripMenuItem.Text = "Disattiva suoni"
        End If
    End Sub

    ''' <summary>
    ''' Same handover as the operation items, but to Form1; this item is locked during a round along
    ''' with the other menus.
    ''' </summary>
    Private Sub InformazioniSulProgrammaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformazioniSulProgrammaToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form1.Show()
        Hide()
    End Sub

    ''' <summary>
    ''' When shown again, the form takes the window state saved by LayoutManager. Size and location
    ''' are applied only in the Normal state, and location only when one has been stored.
    ''' </summary>
    Private Sub Form_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Visible Then
            WindowState = LayoutManager.LastState
            If LayoutManager.LastState = FormWindowState.Normal Then
                Size = LayoutManager.LastSize
                If LayoutManager.HasLocation Then
                    StartPosition = FormStartPosition.Manual  ' previene reset
                    Location = LayoutManager.LastLocation
                End If
            End If
        End If
    End Sub
End Class
