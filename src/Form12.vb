' A division quiz window for the game. Each click on BtnVia builds a random division whose
' difficulty depends on the level chosen in the menu (livellogioco) and the current score, shows
' it in LblCalcolo and stores the expected quotient in form fields. Pressing Enter in BoxRisultato
' checks the typed answer against those fields, updates points and errors, shows feedback, and
' re-enables BtnVia for the next round. Twenty points end the game, and a timer counts play time,
' pausing while the window is inactive. Menu items switch to other forms after
' LayoutManager.Salva, and VisibleChanged reads the saved layout back when this form is shown
' again.
Imports System.CodeDom.Compiler
Imports System.IO
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Calcoli_giurassici.LayoutManager

Public Class Form12
    'Creazione variabili
    Dim punti As Integer = 0
    Dim errori As Integer = 0
    Dim tempo As Integer = 0
    Dim livellogioco As Integer = 1
    ''' <summary>
    ''' Integer operands for levels 1 and 2. They start at 1, so the integer quotient computed at
    ''' the end of every round stays defined even in level 3, which never sets them.
    ''' </summary>
    Dim dividendo As Integer = 1
    Dim divisore As Integer = 1
    ''' <summary>
    ''' Operands for level 3. Both start at 0, so their quotient is NaN until a decimal round sets
    ''' them; that quotient is only checked in level 3.
    ''' </summary>
    Dim dividendodecimale As Double
    Dim divisoredecimale As Double
    Dim risultato As Integer
    Dim risultatodecimale As Double
    ''' <summary>
    ''' Difficulty tier 1–4, derived from punti at each Via click; it selects the Select Case branch
    ''' and, in level 3, the decimals shown in the error message.
    ''' </summary>
    Dim tipo As Integer
    ''' <summary>
    ''' Variant 1–5 inside a tier, drawn afresh every round.
    ''' </summary>
    Dim sottotipo As Integer
    Dim numerobase1 As Integer = 1
    Dim numerobase As Integer = 1
    Dim numerobase2 As Integer = 1
    Dim numerobase3 As Integer = 1
    Dim numerobase4 As Integer = 1
    Dim numerobase5 As Integer
    Dim numerobase6 As Integer = 1
    Dim sorteggio As New Random
    ''' <summary>
    ''' Parsed answer from BoxRisultato; only the level 3 check compares it numerically.
    ''' </summary>
    Dim risposta As Double
    Dim ordine As String
    Dim minuti As Integer
    Dim secondi As Integer
    ''' <summary>
    ''' True until the first Via click starts the clock; while true, Activated does not restart the
    ''' timer.
    ''' </summary>
    Dim primovia As Boolean
    ''' <summary>
    ''' Set when 20 points are reached, so re-activating the window does not restart the clock.
    ''' </summary>
    Dim finepartita As Boolean = False
    Dim suoni As Boolean = True
    ''' <summary>
    ''' Any exception from building or playing the sound is swallowed, so a sound that can't play
    ''' lets the round go on silently.
    ''' </summary>
    Private Sub PlaySoundFromResources(ByVal resStream As UnmanagedMemoryStream)
        Try
            Using player As New System.Media.SoundPlayer(resStream)
                player.Play()
            End Using
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PlayVictorySound()
        If My.Resources.conferma IsNot Nothing Then
            PlaySoundFromResources(My.Resources.conferma)
        End If
    End Sub
    Private Sub PlayVictorySound2()
        If My.Resources.applauso1 IsNot Nothing Then
            PlaySoundFromResources(My.Resources.mozart_serenata)
        End If
    End Sub
    Private Sub PlayFailureSound()
        If My.Resources.NO IsNot Nothing Then
            PlaySoundFromResources(My.Resources.NO)
        End If
    End Sub
    'Codice del bottone VIA
    Private Sub BtnVia_Click(sender As Object, e As EventArgs) Handles BtnVia.Click
        ' Enabling the timer on every round also resumes it. On the first click, Start does the
        ' same and primovia flips, which lets Activated resume the clock after later focus
        ' changes.
        Timer1.Enabled = True
        PicEsito.Visible = False
        LblConsegna.Visible = True
        PicAnimazione.Visible = True
        LivelliDiGiocoToolStripMenuItem.Enabled = False
        CambiaOperazioneToolStripMenuItem.Enabled = False
        InformazioniSulProgrammaToolStripMenuItem.Enabled = False
        LblGrazie.Visible = False
        Lblsotto.Visible = False
        BtnVia.Enabled = False
        If primovia = True Then
            Timer1.Start()
            primovia = False
        End If
        ' Random.Next excludes its upper bound. The ranges are: numerobase1 1–9, numerobase 1–49,
        ' numerobase2 and numerobase3 1–4, numerobase4 102–999, numerobase5 2–9, numerobase6 2–99,
        ' and sottotipo 1–5.
        numerobase1 = sorteggio.Next(1, 10)
        numerobase = sorteggio.Next(1, 50)
        numerobase2 = sorteggio.Next(1, 5)
        numerobase3 = sorteggio.Next(1, 5)
        numerobase4 = sorteggio.Next(102, 1000)
        numerobase5 = sorteggio.Next(2, 10)
        numerobase6 = sorteggio.Next(2, 100)
        sottotipo = sorteggio.Next(1, 6)
        ' Score tiers: 0–4 points give tipo 1, 5–9 give tipo 2, 10–14 give tipo 3, and 15 or more
        ' give tipo 4. The game stops at 20, so the last tier covers 15–19.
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
                'Livello di gioco 1 numeri interi fino a 9999
                Select Case tipo
                    Case 1
                        ' Every dividend here is a multiple of 20, so the half is whole. For
                        ' example, sottotipo 1 with numerobase2 3 and numerobase3 2 gives 6000 +
                        ' 400 = 6400, half 3200. Sottotipo 4 and 5 both take the Else branch, and
                        ' its largest value, 49 × 200 = 9800, stays within four digits.
                        divisore = 2
                        If sottotipo = 1 Then
                            dividendo = numerobase2 * 2000 + numerobase3 * 200
                        ElseIf sottotipo = 2 Then
                            dividendo = numerobase2 * 2000 + numerobase3 * 20
                        ElseIf sottotipo = 3 Then
                            dividendo = numerobase2 * 2000 + numerobase3 * 200 + numerobase2 * 20
                        Else
                            dividendo = numerobase * 200
                        End If
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 22, FontStyle.Bold)
                        LblCalcolo.Text = String.Format(" la metà di {0:N0}  =", dividendo)
                    Case 2
                        ' The dividend is always a multiple of its power-of-ten divisor, so the
                        ' quotient is whole. For example, sottotipo 4 with numerobase5 3 and
                        ' numerobase6 45 gives 3450 : 10 = 345.
                        If sottotipo = 1 Then
                            dividendo = numerobase6 * 100
                            divisore = 10
                        ElseIf sottotipo = 2 Then
                            dividendo = numerobase6 * 100
                            divisore = 100
                        ElseIf sottotipo = 3 Then
                            dividendo = numerobase5 * 1000
                            divisore = 1000
                        ElseIf sottotipo = 4 Then
                            dividendo = numerobase5 * 1000 + numerobase6 * 10
                            divisore = 10
                        Else
                            dividendo = numerobase5 * 1000
                            divisore = 100
                        End If
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                        LblCalcolo.Text = String.Format("{0:N0} : {1:N0} =", dividendo, divisore)
                    Case 3
                        ' The dividend always carries the factor numerobase5, so dividing by it is
                        ' exact. With numerobase1 7 and numerobase5 4, sottotipo 2 gives 2800 : 4
                        ' = 700, and sottotipo 5 gives 28 : 4 = 7.
                        divisore = numerobase5
                        If sottotipo = 1 Then
                            dividendo = numerobase1 * numerobase5 * 10
                        ElseIf sottotipo = 2 Or sottotipo = 3 Then
                            dividendo = numerobase1 * numerobase5 * 100
                        ElseIf sottotipo = 4 Then
                            dividendo = numerobase5 * 1000
                        Else
                            dividendo = numerobase1 * numerobase5
                        End If
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                        LblCalcolo.Text = String.Format("{0:N0} : {1:N0} =", dividendo, divisore)
                    Case 4
                        ' Dividend and divisor share numerobase5 and a power of ten. With
                        ' numerobase1 7 and numerobase5 4, sottotipo 1 gives 280 : 40 = 7,
                        ' sottotipo 2 gives 2800 : 400 = 7, sottotipo 3 and 4 give 2800 : 40 = 70,
                        ' and sottotipo 5 gives 4000 : 40 = 100.
                        divisore = numerobase5
                        If sottotipo = 1 Then
                            dividendo = numerobase1 * numerobase5 * 10
                            divisore = divisore * 10
                        ElseIf sottotipo = 2 Then
                            dividendo = numerobase1 * numerobase5 * 100
                            divisore = divisore * 100
                        ElseIf sottotipo = 3 Or sottotipo = 4 Then
                            dividendo = numerobase1 * numerobase5 * 100
                            divisore = divisore * 10
                        Else
                            dividendo = numerobase5 * 1000
                            divisore = numerobase5 * 10
                        End If
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                        LblCalcolo.Text = String.Format("{0:N0} : {1:N0} =", dividendo, divisore)
                End Select
            Case 2
                'Livello di gioco 2 numeri interi fino a 99999
                Select Case tipo
                    Case 1
                        ' The five-digit halving has every term a multiple of 10, so the half is
                        ' whole. For example, sottotipo 5 with numerobase2 2, numerobase3 3 and
                        ' numerobase 15 gives 40000 + 6000 + 400 + 150 = 46550, half 23275; its
                        ' maximum, 89290, stays under 99999.
                        divisore = 2
                        If sottotipo = 1 Then
                            dividendo = numerobase2 * 20000 + numerobase3 * 2000
                        ElseIf sottotipo = 2 Then
                            dividendo = numerobase2 * 20000 + numerobase3 * 200
                        ElseIf sottotipo = 3 Then
                            dividendo = numerobase2 * 20000 + numerobase3 * 2000 + numerobase2 * 200
                        ElseIf sottotipo = 4 Then
                            dividendo = numerobase * 2000
                        Else
                            dividendo = numerobase2 * 20000 + numerobase3 * 2000 + numerobase2 * 200 + numerobase * 10
                        End If
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 22, FontStyle.Bold)
                        LblCalcolo.Text = String.Format(" la metà di {0:N0}  =", dividendo)
                    Case 2
                        ' Sottotipo 3 divides numerobase6 thousands by 1000, giving back
                        ' numerobase6. Sottotipo 5 with numerobase5 6 and numerobase1 3 gives
                        ' 60300 : 10 = 6030.
                        If sottotipo = 1 Then
                            dividendo = numerobase6 * 1000
                            divisore = 10
                        ElseIf sottotipo = 2 Then
                            dividendo = numerobase6 * 1000
                            divisore = 100
                        ElseIf sottotipo = 3 Then
                            dividendo = numerobase6 * 1000
                            divisore = 1000
                        ElseIf sottotipo = 4 Then
                            dividendo = numerobase6 * 1000 + numerobase5 * 100
                            divisore = 100
                        Else
                            dividendo = numerobase5 * 10000 + numerobase1 * 100
                            divisore = 10
                        End If
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                        LblCalcolo.Text = String.Format("{0:N0} : {1:N0} =", dividendo, divisore)

                    Case 3
                        ' This is the same scheme as level 1 tipo 3, scaled up to thousands. For
                        ' example, sottotipo 5 with numerobase5 4 gives 40000 : 4 = 10000.
                        divisore = numerobase5
                        If sottotipo = 1 Then
                            dividendo = numerobase1 * numerobase5 * 10
                        ElseIf sottotipo = 2 Then
                            dividendo = numerobase1 * numerobase5 * 100
                        ElseIf sottotipo = 3 Or sottotipo = 4 Then
                            dividendo = numerobase1 * numerobase5 * 1000
                        Else
                            dividendo = numerobase5 * 10000
                        End If
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                        LblCalcolo.Text = String.Format("{0:N0} : {1:N0} =", dividendo, divisore)
                    Case 4
                        ' With numerobase1 7 and numerobase5 4, sottotipo 2 gives 28000 : 4000 =
                        ' 7, sottotipo 4 gives 28000 : 400 = 70, and sottotipo 5 gives 28000 : 40
                        ' = 700.
                        divisore = numerobase5
                        If sottotipo = 1 Then
                            dividendo = numerobase1 * numerobase5 * 100
                            divisore = divisore * 10
                        ElseIf sottotipo = 2 Then
                            dividendo = numerobase1 * numerobase5 * 1000
                            divisore = divisore * 1000
                        ElseIf sottotipo = 3 Then
                            dividendo = numerobase1 * numerobase5 * 100
                            divisore = divisore * 100
                        ElseIf sottotipo = 4 Then
                            dividendo = numerobase1 * numerobase5 * 1000
                            divisore = divisore * 100
                        Else
                            dividendo = numerobase1 * numerobase5 * 1000
                            divisore = divisore * 10
                        End If
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                        LblCalcolo.Text = String.Format("{0:N0} : {1} =", dividendo, divisore)
                End Select
            Case 3
                'Livello di gioco 3 numeri interi e decimali e brevi
                Select Case tipo
                    Case 1
                        ' Every variant shifts numerobase4 by powers of ten. With 345: sottotipo 1
                        ' gives 34.5 : 10 = 3.45, sottotipo 2 gives 34.5 : 100 = 0.345, sottotipo
                        ' 3 gives 3450 : 100 = 34.5, sottotipo 4 gives 34500 : 1000 = 34.5, and
                        ' sottotipo 5 gives 345 : 1000 = 0.345.
                        If sottotipo = 1 Then
                            dividendodecimale = numerobase4 / 10
                            divisoredecimale = 10
                        ElseIf sottotipo = 2 Then
                            dividendodecimale = numerobase4 / 10
                            divisoredecimale = 100
                        ElseIf sottotipo = 3 Then
                            dividendodecimale = numerobase4 * 10
                            divisoredecimale = 100
                        ElseIf sottotipo = 4 Then
                            dividendodecimale = numerobase4 * 100
                            divisoredecimale = 1000
                        Else
                            dividendodecimale = numerobase4
                            divisoredecimale = 1000
                        End If
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                        ' Only sottotipo 1 and 2 have a tenths digit in the dividend, so only they
                        ' show one decimal.
                        If sottotipo < 3 Then
                            LblCalcolo.Text = String.Format("{0:N1} : {1:N0} =", dividendodecimale, divisoredecimale)
                        Else
                            LblCalcolo.Text = String.Format("{0:N0} : {1:N0} =", dividendodecimale, divisoredecimale)
                        End If
                    Case 2
                        ' Dividing by 0.5 doubles the number and dividing by 0.1 multiplies it by
                        ' ten. Numerobase6 37 gives 37 : 0.5 = 74 or 37 : 0.1 = 370. Sottotipo 3
                        ' with numerobase4 345 gives 3.45 : 0.1 = 34.5.
                        If sottotipo = 1 Then
                            dividendodecimale = numerobase6
                            divisoredecimale = 0.5
                        ElseIf sottotipo = 2 Then
                            dividendodecimale = numerobase6
                            divisoredecimale = 0.1
                        ElseIf sottotipo = 3 Then
                            dividendodecimale = numerobase4 / 100
                            divisoredecimale = 0.1
                        ElseIf sottotipo = 4 Then
                            dividendodecimale = numerobase * 100
                            divisoredecimale = 0.5
                        Else
                            dividendodecimale = numerobase1
                            divisoredecimale = 0.5
                        End If
                        ' Only sottotipo 3 has hundredths in the dividend, from numerobase4 / 100.
                        If sottotipo = 3 Then
                            LblCalcolo.Text = String.Format("{0:N2} : {1:N1} =", dividendodecimale, divisoredecimale)
                        Else
                            LblCalcolo.Text = String.Format("{0:N0} : {1:N1} =", dividendodecimale, divisoredecimale)
                        End If
                    Case 3
                        ' Sottotipo 1 and 2 draw a new divisor of 2–9 and build the dividend as
                        ' numerobase5 × divisor / 10, so the quotient is numerobase5 tenths; 4 and
                        ' 7 give 2.8 : 7 = 0.4. Sottotipo 3 builds an odd dividend, so the half
                        ' ends in .5; numerobase 8 gives 15 : 2 = 7.5.
                        If sottotipo <= 2 Then
                            divisoredecimale = sorteggio.Next(2, 10)
                            dividendodecimale = numerobase5 * divisoredecimale / 10
                            LblCalcolo.Text = String.Format("{0:N1} : {1:N0} =", dividendodecimale, divisoredecimale)
                        ElseIf sottotipo = 3 Then
                            divisoredecimale = 2
                            dividendodecimale = numerobase * 2 - 1
                            LblCalcolo.Text = String.Format("{0:N0} : {1:N0} =", dividendodecimale, divisoredecimale)
                        ElseIf sottotipo = 4 Then
                            divisoredecimale = 2
                            ' The added tenths are even (0.2 to 0.8), so halving keeps one
                            ' decimal. For example, numerobase5 3 and numerobase3 2 give 600.4 : 2
                            ' = 300.2.
                            dividendodecimale = numerobase5 * 200 + numerobase3 * 0.2
                            LblCalcolo.Text = String.Format("{0:N1} : {1:N0} =", dividendodecimale, divisoredecimale)
                        Else
                            divisoredecimale = 2
                            ' Even tenths plus even hundredths halve to two decimals. For example,
                            ' numerobase5 3 and numerobase3 2 give 60.44 : 2 = 30.22, which is why
                            ' the error message uses N2 for this case.
                            dividendodecimale = numerobase5 * 20 + numerobase3 * 0.2 + numerobase3 * 0.02
                            LblCalcolo.Text = String.Format("{0:N2} : {1:N0} =", dividendodecimale, divisoredecimale)
                        End If
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                    Case 4
                        ' The divisor is 0.2-0.9 but never 0.5; 5/10 gives the same Double as the
                        ' literal 0.5, so the comparison is exact. Sottotipo 4 and 5 divide it
                        ' again by ten (0.02-0.09). Every quotient is whole (numerobase5, times 10
                        ' or 100), though the Double result may carry a tiny rounding error that
                        ' the check's tolerance of half a thousandth absorbs.
                        Do
                            divisoredecimale = sorteggio.Next(2, 10) / 10
                        Loop While divisoredecimale = 0.5
                        ' Example with divisor 0.3 and numerobase5 4: sottotipo 1 gives 1.2 : 0.3
                        ' = 4, sottotipo 2 gives 12 : 0.3 = 40, and sottotipo 3 gives 120 : 0.3 =
                        ' 400. With the divisor scaled to 0.03, sottotipo 4 gives 1.2 : 0.03 = 40
                        ' and sottotipo 5 gives 0.12 : 0.03 = 4.
                        If sottotipo = 1 Then
                            dividendodecimale = numerobase5 * divisoredecimale
                            LblCalcolo.Text = String.Format("{0:N1} : {1:N1} =", dividendodecimale, divisoredecimale)
                        ElseIf sottotipo = 2 Then
                            dividendodecimale = numerobase5 * divisoredecimale * 10
                            LblCalcolo.Text = String.Format("{0:N0} : {1:N1} =", dividendodecimale, divisoredecimale)
                        ElseIf sottotipo = 3 Then
                            dividendodecimale = numerobase5 * divisoredecimale * 100
                            LblCalcolo.Text = String.Format("{0:N0} : {1:N1} =", dividendodecimale, divisoredecimale)
                        ElseIf sottotipo = 4 Then
                            divisoredecimale = divisoredecimale / 10
                            dividendodecimale = numerobase5 * divisoredecimale * 10
                            LblCalcolo.Text = String.Format("{0:N1} : {1:N2} =", dividendodecimale, divisoredecimale)
                        ElseIf sottotipo = 5 Then
                            divisoredecimale = divisoredecimale / 10
                            dividendodecimale = numerobase5 * divisoredecimale
                            LblCalcolo.Text = String.Format("{0:N2} : {1:N2} =", dividendodecimale, divisoredecimale)
                        End If
                        LblCalcolo.Font = New Font(LblCalcolo.Font.FontFamily, 24, FontStyle.Bold)
                End Select
        End Select
        ' Both quotients are computed every round whatever the level; the Enter handler checks
        ' only the one matching livellogioco. Visual Basic's / yields a Double that is stored into
        ' the Integer risultato, and the level 1–2 dividends are exact multiples of their
        ' divisors, so nothing is rounded away.
        risultato = dividendo / divisore
        risultatodecimale = dividendodecimale / divisoredecimale
        ' BoxRisultato stays disabled from the end of a check until this point, so Enter always
        ' answers the question just generated.
        BoxRisultato.Clear()
        BoxRisultato.Enabled = True
        BoxRisultato.Focus()
    End Sub
    'codice tasto INVIO sul box risultato 
    Private Sub boxRisultato_KeyDown(sender As Object, e As KeyEventArgs) Handles BoxRisultato.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The Enter key is consumed here, so it is not passed on to the text box as a normal
            ' key press.
            e.SuppressKeyPress = True
            ' An empty box is refused without counting an error, and the question stays open.
            If BoxRisultato.Text = "" Then
                MessageBox.Show("Inserisci un risultato prima di premere Invio.", "Errore",
                MessageBoxButtons.OK, MessageBoxIcon.Error)
                PicAnimazione.Visible = True
                Return
            Else
                PicAnimazione.Visible = False
                Dim testorisposta As String = BoxRisultato.Text
                ' Every dot is removed before parsing, so an answer typed as "1.000" is read as
                ' 1000; a dot can never act as a decimal point here.
                Dim testosenzapunto As String = testorisposta.Replace(".", "")
                ' In levels 1 and 2 TryParse serves only as validation; an unparsable answer
                ' clears the box and leaves the question open without counting an error.
                If Double.TryParse(testosenzapunto, risposta) Then

                Else
                    MessageBox.Show("Scrivi un numero valido")
                    BoxRisultato.Clear()
                    Exit Sub
                End If
            End If
            Select Case livellogioco
                Case 1, 2
                    ' Levels 1 and 2 compare the raw box text with the Integer risultato through
                    ' Visual Basic's implicit conversion, not with risposta. On success, the box
                    ' is rewritten with group separators.
                    If BoxRisultato.Text = risultato Then
                        BoxRisultato.Text = String.Format("{0:N0}", risultato)
                        punti += 1
                        LblPunti.Text = String.Format("Punti: {0}", punti)
                        If suoni Then PlayVictorySound()
                        PicEsito.Image = My.Resources.Archi_ok1
                        ' On the twentieth point PicEsito is left hidden, because the end screen
                        ' below takes over the window.
                        If punti < 20 Then PicEsito.Visible = True
                        LblConsegna.Visible = False
                        LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 32, FontStyle.Bold)
                        LblGrazie.Text = "Ottimo! Archi è felice per te!"
                        LblGrazie.Visible = True
                        Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 32, FontStyle.Bold)
                        Lblsotto.Text = "Ottimo! Archi è felice per te!"
                        Lblsotto.Visible = True
                    Else
                        ' A wrong answer still ends the round: the points stay the same, the error
                        ' count rises, and the correct quotient is shown.
                        errori += 1
                        LblErrori.Text = String.Format("Errori: {0}", errori)
                        If suoni Then PlayFailureSound()
                        PicEsito.Image = My.Resources.Archi_ko1
                        PicEsito.Visible = True
                        LblConsegna.Visible = False
                        LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 30, FontStyle.Bold)
                        LblGrazie.Text = "Nooo! Pterix è tristissimo!"
                        LblGrazie.Visible = True
                        Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 30, FontStyle.Bold)
                        Lblsotto.Text = "Nooo! Pterix è tristissimo!"
                        Lblsotto.Visible = True
                        MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N0}", risultato), "Errore",
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Case 3
                    ' A tolerance of half a thousandth absorbs Double rounding and still tells
                    ' apart three-decimal quotients like 0.345 and 0.346.
                    If Math.Abs(risposta - risultatodecimale) < 0.0005 Then
                        punti += 1
                        LblPunti.Text = String.Format("Punti: {0}", punti)
                        If suoni Then PlayVictorySound()
                        PicEsito.Image = My.Resources.Archi_ok1
                        PicEsito.Visible = True
                        LblConsegna.Visible = False
                        Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 32, FontStyle.Bold)
                        Lblsotto.Text = "Ottimo! Archi è felice per te!"
                        Lblsotto.Visible = True
                        LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 32, FontStyle.Bold)
                        LblGrazie.Text = "Ottimo! Archi è felice per te!"
                        LblGrazie.Visible = True
                    Else
                        errori += 1
                        LblErrori.Text = String.Format("Errori: {0}", errori)
                        If suoni Then PlayFailureSound()
                        PicEsito.Image = My.Resources.Archi_ko1
                        PicEsito.Visible = True
                        LblConsegna.Visible = False
                        Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 30, FontStyle.Bold)
                        Lblsotto.Text = "Nooo! Pterix è tristissimo!"
                        Lblsotto.Visible = True
                        LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 30, FontStyle.Bold)
                        LblGrazie.Text = "Nooo! Pterix è tristissimo!"
                        LblGrazie.Visible = True
                        ' The first matching single-line If shows the answer with the decimals its
                        ' tipo and sottotipo can produce, then Exit Select skips the remaining
                        ' checks. Tipo 1 sottotipo 1 shows 3.45 (N2), sottotipo 2 and 5 show 0.345
                        ' (N3), and tipo 4 answers are whole (N0).
                        If (tipo = 1 And sottotipo = 1) Then MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N2}", risultatodecimale), "Errore",
                        MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Select
                        If (tipo = 1 And (sottotipo = 2 Or sottotipo = 5)) Then MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N3}", risultatodecimale), "Errore",
                        MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Select
                        If (tipo = 1 And (sottotipo = 3 Or sottotipo = 4)) Then MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N1}", risultatodecimale), "Errore",
                        MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Select
                        If (tipo = 2 And sottotipo = 3) Then MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N1}", risultatodecimale), "Errore",
                        MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Select
                        If (tipo = 2 And Not (sottotipo = 3)) Then MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N0}", risultatodecimale), "Errore",
                        MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Select
                        If (tipo = 3 And sottotipo < 5) Then MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N1}", risultatodecimale), "Errore",
                        MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Select
                        If (tipo = 3 And sottotipo = 5) Then MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N2}", risultatodecimale), "Errore",
                        MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Select
                        If (tipo = 4) Then MessageBox.Show(String.Format("Peccato! Hai fatto un errore! La risposta corretta è {0:N0}", risultatodecimale), "Errore",
                        MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Select
                    End If
            End Select
            ' Right or wrong, the round closes here: input is locked, and the menus and BtnVia are
            ' usable again until the next Via click disables them.
            BoxRisultato.Enabled = False
            LivelliDiGiocoToolStripMenuItem.Enabled = True
            CambiaOperazioneToolStripMenuItem.Enabled = True
            InformazioniSulProgrammaToolStripMenuItem.Enabled = True
            BtnVia.Enabled = True
            BtnVia.Focus()
            ' Points rise by one at a time, so the equality catches the twentieth correct answer.
            ' Setting finepartita keeps Activated from restarting the clock, and hiding BtnVia
            ' leaves no way to start another round.
            If punti = 20 Then
                finepartita = True
                Timer1.Stop()
                If suoni Then PlayVictorySound2()
                BackgroundImage = My.Resources.sfondo_aereo
                PicAnimazione.Visible = False
                Panel1.Visible = False
                PicEsito.Visible = False
                LblConsegna.Visible = False
                Lblsotto.Font = New Font(LblGrazie.Font.FontFamily, 36, FontStyle.Bold)
                ' LblGrazie is a child of Lblsotto, so moving Lblsotto to this fixed spot moves
                ' both labels together.
                Lblsotto.Location = New Point(475, 264)
                Lblsotto.Text = "Buon volo!"
                Lblsotto.Visible = True
                LblGrazie.Font = New Font(LblGrazie.Font.FontFamily, 36, FontStyle.Bold)
                LblGrazie.Text = "Buon volo!"
                LblGrazie.Visible = True

                MessageBox.Show("Complimenti, hai raggiunto 20 punti! Vinci  un favoloso volo turistico nei cieli del Giurassico.", "Obiettivo raggiunto",
                MessageBoxButtons.OK, MessageBoxIcon.Information)
                MessageBox.Show("Ptero, il Primo Pilota della compagnia JURASSIC AIR LINES ti dà il benvenuto a bordo!.", "Obiettivo raggiunto",
                MessageBoxButtons.OK, MessageBoxIcon.Information)
                BtnVia.Visible = False
            End If
        End If
    End Sub
    'Codice iniziale form
    Private Sub Form12_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MainMenuStrip = MenuStrip1
        BackgroundImage = My.Resources.sfondo_volanti
        'Visibilita delle aree all'inizio
        BoxRisultato.Enabled = False
        ' The checked item matches livellogioco's starting value of 1.
        NumeriInteriEntro9999ToolStripMenuItem.Checked = True
        PicAnimazione.Visible = False
        ' LblGrazie becomes a child of Lblsotto, offset by (3, 2). Every message writes the same
        ' text and font to both labels, so they overlap with that small offset.
        LblGrazie.Parent = Lblsotto
        LblGrazie.Location = New Point(3, 2)
        Panel1.Visible = True
        LblConsegna.Visible = True
        PicEsito.Visible = False
        LblGrazie.Visible = False
        Lblsotto.Visible = False
        'inizializzazione del tempo
        minuti = 0
        secondi = 0
        ' The clock stays at 00:00 until the first Via click; Activated checks this flag before
        ' resuming it.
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
        ' Each tick counts as one second; at 60 the seconds roll into the minutes, so 00:59
        ' becomes 01:00.
        secondi += 1
        If secondi = 60 Then
            minuti += 1
            secondi = 0
        End If
        LblTempo.Text = String.Format("Tempo: {0:00}:{1:00}", minuti, secondi)
    End Sub
    'Riferimenti all'indice presente nel form1
    Private Sub InformazioniSulProgrammaToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles InformazioniSulProgrammaToolStripMenuItem.Click
        ' LayoutManager.Salva receives this form before it hides. Form_VisibleChanged on the next
        ' shown form reads LastState, LastSize and LastLocation back, so the window keeps its
        ' layout across forms.
        LayoutManager.Salva(Me)
        Form1.Show()
        Me.Hide()
    End Sub
    'Codice tasto Esci
    Private Sub EsciToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles EsciToolStripMenuItem.Click
        ' Environment.Exit ends the whole process directly, rather than closing this form.
        Environment.Exit(0)
    End Sub
    Private Sub Form_closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing asks for confirmation; No cancels the close.
        Dim dialogResult As DialogResult = MessageBox.Show("Sei sicuro di voler uscire?", "Conferma uscita", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If dialogResult = DialogResult.No Then
            e.Cancel = True ' Annulla la chiusura
        Else
            ' Confirming ends the whole process, including the other forms that this program hides
            ' rather than closes.
            Environment.Exit(0)
        End If
    End Sub
    'Chiamata al Tour nel Mesozoico
    Private Sub TourNelGiurassicoToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles TourNelGiurassicoToolStripMenuItem.Click
        FrmTour.ShowDialog()
    End Sub
    'Codici dei menu a tendina
    Private Sub NumeriInteriEntro9999ToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles NumeriInteriEntro9999ToolStripMenuItem.Click
        ' Each level item sets livellogioco and unchecks the other two, so exactly one is checked.
        ' The new level applies from the next Via click, and the level menu is disabled while a
        ' question is open.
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
    Private Sub SottrazioneToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles SottrazioneToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form6.Show()
        Me.Hide()
    End Sub
    Private Sub MoltiplicazioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoltiplicazioneToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form7.Show()
        Me.Hide()
    End Sub
    Private Sub AddizioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddizioneToolStripMenuItem.Click
        LayoutManager.Salva(Me)
        Form2.Show()
        Me.Hide()
    End Sub
    Private Sub VolantiToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles VolantiToolStripMenuItem1.Click
        FrmVolanti.ShowDialog()
    End Sub
    Private Sub SOSCalcoloToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles SOSCalcoloToolStripMenuItem.Click
        moltiplicazione = False
        FrmHelp3.ShowDialog()
    End Sub
    Private Sub IstruzioniToolStripMenuItem_Click(sender As Object, e As EventArgs)
        FrmIstruzioni.ShowDialog()
    End Sub
    Private Sub form12_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Deactivate
        ' Losing focus pauses the clock, so time spent in other windows or dialogs is not counted.
        Timer1.Enabled = False
    End Sub
    Private Sub me_activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The clock resumes only after the first Via click and before the game has ended.
        If Not primovia And Not finepartita Then

            Timer1.Enabled = True
        End If
    End Sub

    Private Sub DisattivaSuoniToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DisattivaSuoniToolStripMenuItem.Click
        ' The menu text always names the action the next click will perform.
        If suoni = True Then
            suoni = False
            DisattivaSuoniToolStripMenuItem.Text = ("Attiva suoni")
        Else
            suoni = True
            DisattivaSuoniToolStripMenuItem.Text = ("Disattiva suoni")
        End If
    End Sub
    Private Sub Form_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            ' The window state is restored every time the form becomes visible. Size and location
            ' are applied only in the Normal state, and StartPosition is set to Manual so the
            ' restored Location is respected.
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
