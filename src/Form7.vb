Imports System.IO

''' <summary>
''' Multiplication practice with the sea reptiles: VIA draws a product from livellogioco and the
''' score, Enter checks the typed answer, and twenty points end the game.
''' </summary>
Public Class Form7
    'Creazione variabili
    Dim punti As Integer = 0
    ''' <summary>
    ''' errori counts wrong answers for LblErrori; unlike punti, it never ends the game.
    ''' </summary>
    Dim errori As Integer = 0
    ''' <summary>
    ''' livellogioco chooses the range: 1 for products up to 9.999, 2 up to 99.999, 3 for decimal
    ''' factors. It is set only by the three level menu items.
    ''' </summary>
    Dim livellogioco As Integer = 1
    ''' <summary>
    ''' fattore1 and fattore2 are the integer factors used at levels 1 and 2.
    ''' </summary>
    Dim fattore1 As Integer
    Dim fattore2 As Integer
    ''' <summary>
    ''' fattore1decimale and fattore2decimale are the factors used at level 3.
    ''' </summary>
    Dim fattore1decimale As Double
    Dim fattore2decimale As Double
    ''' <summary>
    ''' risultato is the integer product that levels 1 and 2 check.
    ''' </summary>
    Dim risultato As Integer
    Dim risultatodecimale As Double
    ''' <summary>
    ''' decimali is used only to format the correct answer shown after a wrong level-3 answer.
    ''' </summary>
    Dim decimali As Integer
    ''' <summary>
    ''' formato holds the level-3 display pattern, with one N specifier per factor so each shows its
    ''' own decimals.
    ''' </summary>
    Dim formato As String
    ''' <summary>
    ''' tipo (1-4) follows the score; sottotipo (1-5) picks a variant within it.
    ''' </summary>
    Dim tipo As Integer
    Dim sottotipo As Integer
    ''' <summary>
    ''' These bases are redrawn at the start of each VIA before any use, so their initial 1 is never
    ''' shown.
    ''' </summary>
    Dim numerobase1 As Integer = 1
    Dim numerobase4 As Integer = 1
    Dim numerobase5 As Integer = 1
    Dim numerobase6 As Integer = 1
    ''' <summary>
    ''' One Random serves the whole form, so successive draws come from one sequence.
    ''' </summary>
    Dim sorteggio As New Random
    Dim risposta As Double
    ''' <summary>
    ''' minuti and secondi hold the play time shown in LblTempo.
    ''' </summary>
    Dim minuti As Integer
    Dim secondi As Integer
    ''' <summary>
    ''' primovia stays True from Load until the first VIA; it gates the first Timer1.Start and the
    ''' clock's resume in me_activated.
    ''' </summary>
    Dim primovia As Boolean
    ''' <summary>
    ''' finepartita becomes True at twenty points and keeps the clock from resuming afterwards.
    ''' </summary>
    Dim finepartita As Boolean = False
    Dim suoni As Boolean = True
    ''' <summary>
    ''' Any failure to play is ignored, so a missing or unreadable sound never interrupts the round.
    ''' </summary>
    Private Sub PlaySoundFromResources(ByVal resStream As UnmanagedMemoryStream)
        Try
            Using player As New System.Media.SoundPlayer(resStream)
                player.Play()
            End Using
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Played on each right answer when suoni is on.
    ''' </summary>
    Private Sub PlayVictorySound()
        If My.Resources.conferma IsNot Nothing Then
            PlaySoundFromResources(My.Resources.conferma)
        End If
    End Sub
    ''' <summary>
    ''' Played once, when the twentieth point is reached.
    ''' </summary>
    Private Sub PlayVictorySound2()
        If My.Resources.vivaldi_primavera IsNot Nothing Then
            PlaySoundFromResources(My.Resources.vivaldi_primavera)
        End If
    End Sub
    ''' <summary>
    ''' Played on each wrong answer when suoni is on.
    ''' </summary>
    Private Sub PlayFailureSound()
        If My.Resources.NO IsNot Nothing Then
            PlaySoundFromResources(My.Resources.NO)
        End If
    End Sub
    'Codice del bottone VIA
    Private Sub BtnVia_Click(sender As Object, e As EventArgs) Handles BtnVia.Click
        ' Enabling the timer each round restarts a clock that Deactivate may have paused.
        Timer1.Enabled = True
        PicEsito.Visible = False
        LblConsegna.Visible = True
        PicAnimazione.Visible = True
        ' The level, operation and index menus stay disabled while a question is open, so the
        ' level cannot change between drawing and checking; KeyDown enables them again.
        LivelliDiGiocoToolStripMenuItem.Enabled = False
        CambiaOperazioneToolStripMenuItem.Enabled = False
        InformazioniSulProgrammaToolStripMenuItem.Enabled = False
        LblGrazie.Visible = False
        Lblsotto.Visible = False
        ' VIA is disabled so a new product cannot replace the one being answered.
        BtnVia.Enabled = False
        ' Clearing primovia here lets me_activated resume the clock from now on.
        If primovia = True Then
            Timer1.Start()
            primovia = False
        End If
        ' numerobase1 1-9, numerobase4 102-999, numerobase5 2-9, numerobase6 12-99, sottotipo 1-5.
        numerobase1 = sorteggio.Next(1, 10)
        numerobase4 = sorteggio.Next(102, 1000)
        numerobase5 = sorteggio.Next(2, 10)
        numerobase6 = sorteggio.Next(12, 100)
        sottotipo = sorteggio.Next(1, 6)
        ' Difficulty climbs every five points, as in the other games.
        If punti < 5 Then
            ' For example, 7 points give tipo 2, and anything from 15 to 19 gives tipo 4.
            tipo = 1
        ElseIf punti >= 5 And punti < 10 Then
            tipo = 2
        ElseIf punti >= 10 And punti < 15 Then
            tipo = 3
        Else
            tipo = 4
        End If
        ' livellogioco picks the range, tipo the family of exercise, and sottotipo the variant
        ' inside it.
        Select Case livellogioco
            Case 1
                'Livello di gioco 1: prodotti entro 9.999
                Select Case tipo
                    Case 1
                        ' x10, x100, x1000: at most 999 x 10 = 9.990.
                        If sottotipo = 1 Or sottotipo = 2 Then
                            fattore1 = numerobase4
                            fattore2 = 10
                        ElseIf sottotipo = 3 Or sottotipo = 4 Then
                            fattore1 = numerobase6
                            fattore2 = 100
                        Else
                            fattore1 = numerobase5
                            fattore2 = 1000
                        End If
                    Case 2
                        ' Round numbers and the ZERO - CINQUE tricks: 300 x 4, 470 x 6, 48 x 5.
                        If sottotipo = 1 Then
                            ' For example, numerobase1 3 and numerobase5 4 give 300 x 4 = 1.200.
                            fattore1 = numerobase1 * 100
                            fattore2 = numerobase5
                        ElseIf sottotipo = 2 Then
                            ' For example, 47 becomes 470, and 470 x 6 = 2.820.
                            fattore1 = numerobase6 * 10
                            fattore2 = numerobase5
                        ElseIf sottotipo = 3 Then
                            ' Both factors are round tens: 6 and 7 give 60 x 70 = 4.200, at most
                            ' 90 x 90 = 8.100.
                            fattore1 = numerobase1 * 10
                            fattore2 = numerobase5 * 10
                        ElseIf sottotipo = 4 Then
                            ' By 5: at most 99 x 5 = 495 here and 999 x 5 = 4.995 in the last
                            ' branch.
                            fattore1 = numerobase6
                            fattore2 = 5
                        Else
                            fattore1 = numerobase4
                            fattore2 = 5
                        End If
                    Case 3
                        ' Moltiplicazioni speciali: at most 99 x 99 = 9.801 and 999 x 9 = 8.991.
                        If sottotipo = 1 Then
                            fattore1 = numerobase6
                            fattore2 = 9
                        ElseIf sottotipo = 2 Then
                            fattore1 = numerobase6
                            fattore2 = 11
                        ElseIf sottotipo = 3 Then
                            fattore1 = numerobase6
                            fattore2 = 99
                        Else
                            fattore1 = numerobase4
                            fattore2 = 9
                        End If
                    Case 4
                        ' Proprietà distributiva: a two- or three-digit number by one digit.
                        If sottotipo <= 2 Then
                            fattore1 = numerobase6
                        Else
                            fattore1 = numerobase4
                        End If
                        fattore2 = numerobase5
                End Select
            Case 2
                'Livello di gioco 2: prodotti entro 99.999
                Select Case tipo
                    Case 1
                        ' At most 999 x 100 = 99.900 and 99 x 1000 = 99.000.
                        If sottotipo = 1 Or sottotipo = 2 Then
                            fattore1 = numerobase4
                            fattore2 = 100
                        ElseIf sottotipo = 3 Or sottotipo = 4 Then
                            fattore1 = numerobase6
                            fattore2 = 1000
                        Else
                            ' A four-digit number from 1.021 to 9.999: for example, 456 and 7 give
                            ' 4.567, and x10 gives 45.670.
                            fattore1 = numerobase4 * 10 + numerobase1
                            fattore2 = 10
                        End If
                    Case 2
                        ' At most 9.900 x 9 = 89.100 and 990 x 90 = 89.100.
                        If sottotipo = 1 Then
                            ' For example, 45 becomes 4.500, and 4.500 x 7 = 31.500.
                            fattore1 = numerobase6 * 100
                            fattore2 = numerobase5
                        ElseIf sottotipo = 2 Then
                            ' Thousands from 1.000 to 9.000 by one digit, at most 9.000 x 9 =
                            ' 81.000.
                            fattore1 = numerobase1 * 1000
                            fattore2 = numerobase5
                        ElseIf sottotipo = 3 Then
                            fattore1 = numerobase6 * 10
                            fattore2 = numerobase5 * 10
                        ElseIf sottotipo = 4 Then
                            fattore1 = numerobase4
                            fattore2 = 5
                        Else
                            fattore1 = numerobase4 * 10
                            fattore2 = 5
                        End If
                    Case 3
                        ' At most 999 x 99 = 98.901.
                        fattore1 = numerobase4
                        If sottotipo = 1 Then
                            fattore2 = 9
                        ElseIf sottotipo = 2 Then
                            fattore2 = 11
                        ElseIf sottotipo = 3 Then
                            fattore2 = 99
                        Else
                            fattore1 = numerobase6
                            fattore2 = 101
                        End If
                    Case 4
                        ' At most 9.999 x 9 = 89.991.
                        If sottotipo <= 2 Then
                            ' Three digits for sottotipo 1-2; four digits, up to 9.999, for 3-5.
                            fattore1 = numerobase4
                        Else
                            fattore1 = numerobase4 * 10 + numerobase1
                        End If
                        fattore2 = numerobase5
                End Select
            Case 3
                'Livello di gioco 3: fattori decimali
                ' decimali is the number of decimals of the product, for the correction.
                Select Case tipo
                    Case 1
                        ' A decimal by 10, 100 or 1000: 45,6 x 10 = 456; 0,456 x 100 = 45,6.
                        decimali = 0
                        If sottotipo = 1 Then
                            ' For example, 456 gives 45,6 x 10 = 456, which has no decimals.
                            fattore1decimale = numerobase4 / 10
                            fattore2decimale = 10
                            formato = "{0:N1} x {1:N0} ="
                        ElseIf sottotipo = 2 Then
                            fattore1decimale = numerobase4 / 100
                            fattore2decimale = 100
                            formato = "{0:N2} x {1:N0} ="
                        ElseIf sottotipo = 3 Then
                            ' For example, 4,56 x 1000 = 4.560, again a whole number.
                            fattore1decimale = numerobase4 / 100
                            fattore2decimale = 1000
                            formato = "{0:N2} x {1:N0} ="
                        ElseIf sottotipo = 4 Then
                            ' For example, 0,456 x 100 = 45,6, which leaves one decimal.
                            fattore1decimale = numerobase4 / 1000
                            fattore2decimale = 100
                            formato = "{0:N3} x {1:N0} ="
                            decimali = 1
                        Else
                            fattore1decimale = numerobase4 / 100
                            fattore2decimale = 10
                            formato = "{0:N2} x {1:N0} ="
                            decimali = 1
                        End If
                    Case 2
                        ' A number by 0,1, 0,5 or 0,01: 48 x 0,5 = 24; 345 x 0,01 = 3,45.
                        decimali = 1
                        ' The three-digit base serves sottotipo 3-5; sottotipo 1 and 2 overwrite
                        ' it with two digits.
                        fattore1decimale = numerobase4
                        If sottotipo = 1 Then
                            fattore1decimale = numerobase6
                            ' For example, 48 x 0,1 = 4,8.
                            fattore2decimale = 0.1
                        ElseIf sottotipo = 2 Then
                            fattore1decimale = numerobase6
                            fattore2decimale = 0.5
                        ElseIf sottotipo = 3 Then
                            fattore2decimale = 0.01
                            decimali = 2
                        ElseIf sottotipo = 4 Then
                            fattore2decimale = 0.1
                        Else
                            fattore2decimale = 0.5
                        End If
                        ' Only 0,01 needs N2; N1 would show it rounded to 0,0.
                        If sottotipo = 3 Then
                            formato = "{0:N0} x {1:N2} ="
                        Else
                            formato = "{0:N0} x {1:N1} ="
                        End If
                    Case 3
                        ' A decimal with one decimal by one digit: 4,7 x 6 = 28,2.
                        decimali = 1
                        ' Sottotipo 1-3 give a tenth such as 4,7, and 4-5 a larger one such as
                        ' 45,6, whose product with 9 is 410,4.
                        If sottotipo <= 3 Then
                            fattore1decimale = numerobase6 / 10
                        Else
                            fattore1decimale = numerobase4 / 10
                        End If
                        fattore2decimale = numerobase5
                        formato = "{0:N1} x {1:N0} ="
                    Case 4
                        ' A decimal with two decimals by one digit: 3,45 x 6 = 20,7.
                        decimali = 2
                        ' Sottotipo 1-3 give 1,02 to 9,99, and 4-5 give 0,12 to 0,99, both by one
                        ' digit.
                        If sottotipo <= 3 Then
                            fattore1decimale = numerobase4 / 100
                        Else
                            fattore1decimale = numerobase6 / 100
                        End If
                        fattore2decimale = numerobase5
                        formato = "{0:N2} x {1:N0} ="
                End Select
        End Select
        ' The font is reset to 24 bold every round.
        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
        ' Level 3 uses the pattern chosen with its factors; levels 1 and 2 group thousands with
        ' N0.
        If livellogioco = 3 Then
            LblCalcolo.Text = String.Format(formato, fattore1decimale, fattore2decimale)
        Else
            LblCalcolo.Text = String.Format("{0:N0} x {1:N0} =", fattore1, fattore2)
        End If
        ' Both products are computed at every level; KeyDown compares only the one that matches
        ' livellogioco.
        risultato = fattore1 * fattore2
        risultatodecimale = fattore1decimale * fattore2decimale
        ' The box is cleared, enabled and focused so the answer can be typed at once; it stays
        ' disabled between rounds.
        BoxRisultato.Clear()
        BoxRisultato.Enabled = True
        BoxRisultato.Focus()
    End Sub
    'codice tasto INVIO sul box risultato 
    Private Sub boxRisultato_KeyDown(sender As Object, e As KeyEventArgs) Handles BoxRisultato.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' SuppressKeyPress keeps the Enter key from also reaching the text box as a character.
            e.SuppressKeyPress = True
            ' An empty box leaves the round open, with no point or error counted.
            If BoxRisultato.Text = "" Then
                MessageBox.Show("Inserisci un risultato prima di premere Invio.", "Errore",
                MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            PicAnimazione.Visible = False
            ' Dots are removed before parsing so a grouped answer like 3.200 reads as 3200.
            If Not Double.TryParse(BoxRisultato.Text.Replace(".", ""), risposta) Then
                ' Text that does not parse is not counted as an error: the box is cleared and the
                ' same question stays.
                MessageBox.Show("Scrivi un numero valido")
                BoxRisultato.Clear()
                PicAnimazione.Visible = True
                Exit Sub
            End If
            Dim giusto As Boolean
            If livellogioco = 3 Then
                ' Level 3 products are Doubles, so 345 x 0,01 may not equal the typed 3,45
                ' exactly; the tolerance, far below the third decimal, absorbs that difference.
                giusto = Math.Abs(risposta - risultatodecimale) < 0.0005
            Else
                ' At levels 1 and 2 the typed text itself, not risposta, is compared with
                ' risultato, through Visual Basic's string-to-number conversion.
                giusto = (BoxRisultato.Text = risultato)
            End If
            If giusto Then
                ' A right integer answer is rewritten with thousands grouping, for example 3200 as
                ' 3.200.
                If livellogioco < 3 Then BoxRisultato.Text = String.Format("{0:N0}", risultato)
                punti += 1
                LblPunti.Text = String.Format("Punti: {0}", punti)
                If suoni Then PlayVictorySound()
                PicEsito.Image = My.Resources.plesio_ok2
                ' At the twentieth point the result picture stays hidden, because the final screen
                ' replaces it.
                If punti < 20 Then PicEsito.Visible = True
                LblConsegna.Visible = False
                ' Both labels get the same text and font size, so the shadow pair stays aligned;
                ' Lblsotto takes LblGrazie's font family.
                LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 32, FontStyle.Bold)
                LblGrazie.Text = "Bravo! Plesio fa le capriole!"
                LblGrazie.Visible = True
                Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 32, FontStyle.Bold)
                Lblsotto.Text = "Bravo! Plesio fa le capriole!"
                Lblsotto.Visible = True
            Else
                ' A wrong answer never lowers punti, so the game still heads toward twenty.
                errori += 1
                LblErrori.Text = String.Format("Errori: {0}", errori)
                If suoni Then PlayFailureSound()
                PicEsito.Image = My.Resources.plesio_ko2
                PicEsito.Visible = True
                LblConsegna.Visible = False
                LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 30, FontStyle.Bold)
                LblGrazie.Text = "Ohi ohi! Plesio va a fondo..."
                LblGrazie.Visible = True
                Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 30, FontStyle.Bold)
                Lblsotto.Text = "Ohi ohi! Plesio va a fondo..."
                Lblsotto.Visible = True
                ' The correct answer is shown with the decimals of the drawn product.
                Dim corretta As String = String.Format("{0:N0}", risultato)
                If livellogioco = 3 Then corretta = risultatodecimale.ToString("N" & decimali)
                MessageBox.Show("Peccato! Hai fatto un errore! La risposta corretta è " & corretta, "Errore",
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            ' Right or wrong, the box is locked until the next VIA, and the menus and VIA become
            ' usable again.
            BoxRisultato.Enabled = False
            LivelliDiGiocoToolStripMenuItem.Enabled = True
            CambiaOperazioneToolStripMenuItem.Enabled = True
            InformazioniSulProgrammaToolStripMenuItem.Enabled = True
            BtnVia.Enabled = True
            BtnVia.Focus()
            ' punti rises by one per right answer, so it equals 20 exactly once.
            If punti = 20 Then
                finepartita = True
                ' The clock stops here, and finepartita keeps me_activated from restarting it.
                Timer1.Stop()
                If suoni Then PlayVictorySound2()
                BackgroundImage = My.Resources.sfondo_crociera
                PicAnimazione.Visible = False
                Panel1.Visible = False
                PicEsito.Visible = False
                LblConsegna.Visible = False
                Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 36, FontStyle.Bold)
                ' Moving Lblsotto also moves LblGrazie, because LblGrazie is its child.
                Lblsotto.Location = New Point(475, 264)
                Lblsotto.Text = "Buona crociera!"
                Lblsotto.Visible = True
                LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 36, FontStyle.Bold)
                LblGrazie.Text = "Buona crociera!"
                LblGrazie.Visible = True
                MessageBox.Show("Complimenti, hai raggiunto 20 punti! Vinci una favolosa crociera nei mari del Giurassico.", "Obiettivo raggiunto",
                MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' With VIA hidden, no further product can be drawn on this form.
                BtnVia.Visible = False
            End If
        End If
    End Sub
    'Codice iniziale form
    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MainMenuStrip = MenuStrip1
        BackgroundImage = My.Resources.sfondo_acquatici
        BoxRisultato.Enabled = False
        ' The check mark matches livellogioco's starting value of 1.
        NumeriInteriEntro9999ToolStripMenuItem.Checked = True
        PicAnimazione.Visible = False
        ' LblGrazie sits inside Lblsotto, offset by 3,2 pixels, to draw a shadowed title.
        LblGrazie.Parent = Lblsotto
        LblGrazie.Location = New Point(3, 2)
        Panel1.Visible = True
        LblConsegna.Visible = True
        PicEsito.Visible = False
        LblGrazie.Visible = False
        Lblsotto.Visible = False
        ' Load runs only on the first show, and the game forms are hidden rather than closed, so
        ' score and time carry over when the player comes back.
        minuti = 0
        secondi = 0
        ' With primovia True, neither Activated nor VIA restarts the clock before the first VIA.
        primovia = True
        LblTempo.Text = String.Format("Tempo: {0:00}:{1:00}", minuti, secondi)
        LblPunti.Text = String.Format("Punti: {0}", punti)
        LblErrori.Text = String.Format("Errori: {0}", errori)
        BtnVia.Visible = True
        BtnVia.Enabled = True
        BtnVia.Focus()
    End Sub
    'codice che conta il tempo
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick adds one second; at 60 the minute rolls over, so 00:59 becomes 01:00.
        secondi += 1
        If secondi = 60 Then
            minuti += 1
            secondi = 0
        End If
        LblTempo.Text = String.Format("Tempo: {0:00}:{1:00}", minuti, secondi)
    End Sub
    'Riferimenti all'indice presente nel form1
    Private Sub InformazioniSulProgrammaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformazioniSulProgrammaToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form1.Show()
        Me.Hide()
    End Sub
    'Codice tasto Esci
    Private Sub EsciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EsciToolStripMenuItem.Click
        ' Environment.Exit skips FormClosing, so this menu item asks no confirmation.
        Environment.Exit(0)
    End Sub
    ''' <summary>
    ''' Closing the window asks first; No cancels the close, and Yes ends the whole process.
    ''' </summary>
    Private Sub Form_closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim dialogResult As DialogResult = MessageBox.Show("Sei sicuro di voler uscire?", "Conferma uscita", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If dialogResult = DialogResult.No Then
            e.Cancel = True
        Else
            Environment.Exit(0)
        End If
    End Sub
    'Chiamata al Tour nel Mesozoico
    Private Sub TourNelGiurassicoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TourNelGiurassicoToolStripMenuItem.Click
        ' FrmTour opens modal, so this game waits until it closes.
        FrmTour.ShowDialog()
    End Sub
    'Codici dei menu a tendina
    Private Sub NumeriInteriEntro9999ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NumeriInteriEntro9999ToolStripMenuItem.Click
        ' The new level applies from the next VIA; the check marks are kept exclusive by clearing
        ' the other two items.
        livellogioco = 1
        NumeriInteriEntro99999ToolStripMenuItem.Checked = False
        NumeriDecimaliToolStripMenuItem.Checked = False
        NumeriInteriEntro9999ToolStripMenuItem.Checked = True
    End Sub
    Private Sub NumeriInteriEntro99999ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NumeriInteriEntro99999ToolStripMenuItem.Click
        livellogioco = 2
        NumeriInteriEntro9999ToolStripMenuItem.Checked = False
        NumeriDecimaliToolStripMenuItem.Checked = False
        NumeriInteriEntro99999ToolStripMenuItem.Checked = True
    End Sub
    Private Sub NumeriDecimaliToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NumeriDecimaliToolStripMenuItem.Click
        livellogioco = 3
        NumeriInteriEntro9999ToolStripMenuItem.Checked = False
        NumeriInteriEntro99999ToolStripMenuItem.Checked = False
        NumeriDecimaliToolStripMenuItem.Checked = True
    End Sub
    Private Sub AddizioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddizioneToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form2.Show()
        Me.Hide()
    End Sub
    Private Sub SottrazioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SottrazioneToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form6.Show()
        Me.Hide()
    End Sub
    Private Sub DivisioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DivisioneToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form12.Show()
        Me.Hide()
    End Sub
    Private Sub SOSCalcoloToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SOSCalcoloToolStripMenuItem.Click
        ' The flag in Operazioni is set before the shared FrmHelp3 opens, so it shows
        ' multiplication.
        moltiplicazione = True
        FrmHelp3.ShowDialog()
    End Sub
    Private Sub form7_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Deactivate
        ' The clock pauses whenever another window is active.
        Timer1.Enabled = False
    End Sub
    Private Sub me_activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The clock resumes only during a game: not before the first VIA and not after twenty
        ' points.
        If Not primovia And Not finepartita Then
            Timer1.Enabled = True
        End If
    End Sub
    Private Sub DisattivaSuoniToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DisattivaSuoniToolStripMenuItem.Click
        ' suoni gates every sound call; the menu text names what the next click does.
        If suoni = True Then
            suoni = False
            DisattivaSuoniToolStripMenuItem.Text = ("Attiva suoni")
        Else
            suoni = True
            DisattivaSuoniToolStripMenuItem.Text = ("Disattiva suoni")
        End If
    End Sub
    ''' <summary>
    ''' The form restores the layout saved by the form that showed it; unlike Form1, it has no
    ''' empty-size check, since the shown callers run Salva before Show.
    ''' </summary>
    Private Sub Form_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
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
