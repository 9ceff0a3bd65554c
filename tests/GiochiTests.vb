Imports System.Reflection

''' <summary>
''' The four games (Form2 +, Form6 -, Form7 x, Form12 :) played as a child plays them, from the index.
''' Each game has its own handlers, so each rule is checked in every game.
''' </summary>
Public Class GiochiTests
    ''' <summary>
    ''' Start of the MessageBox text shown after a wrong answer; the correct answer follows it in
    ''' Italian number format, so the test cuts this prefix off and parses the rest.
    ''' </summary>
    Private Const Sbagliato As String = "Peccato! Hai fatto un errore! La risposta corretta è "

    ''' <summary>
    ''' For each game and level (levels 1 and 2 are the whole-number menu items, 3 the decimals
    ''' item, picked by index livello - 1), a right answer scores without any MessageBox, and a
    ''' wrong one counts an error, keeps the points and names the correct result.
    ''' </summary>
    <Theory>
    <InlineData("Form2", 1)> <InlineData("Form2", 2)> <InlineData("Form2", 3)>
    <InlineData("Form6", 1)> <InlineData("Form6", 2)> <InlineData("Form6", 3)>
    <InlineData("Form7", 1)> <InlineData("Form7", 2)> <InlineData("Form7", 3)>
    <InlineData("Form12", 1)> <InlineData("Form12", 2)> <InlineData("Form12", 3)>
    Public Sub Un_giro_giusto_da_un_punto_e_uno_sbagliato_mostra_la_risposta(gioco As String, livello As Integer)
        Ui.Run(Sub()
                   Dim f = Apri(gioco)
                   ScegliLivello(f, livello)
                   Via(f)
                   ' While a round is open, the answer box takes input and the level menu is
                   ' locked; answering unlocks the menu again.
                   Assert.True(Controllo(Of TextBox)(f, "BoxRisultato").Enabled)
                   Assert.False(Voce(f, "LivelliDiGiocoToolStripMenuItem").Enabled)
                   Assert.Empty(RispondiGiusto(f))
                   Assert.Equal("Punti: 1", Testo(f, "LblPunti"))
                   Assert.True(Controllo(Of PictureBox)(f, "PicEsito").Visible)
                   Assert.True(Controllo(Of Label)(f, "LblGrazie").Visible)
                   Assert.True(Voce(f, "LivelliDiGiocoToolStripMenuItem").Enabled)

                   Via(f)
                   ' The expected result is worked out from the question's own text, so the test
                   ' does not depend on how the game chose its numbers.
                   Dim giusto = Calcola(Testo(f, "LblCalcolo"))
                   ' With decimals, an answer off by one thousandth is wrong too.
                   Dim testi = Invio(f, Scrivi(giusto + If(livello = 3, 0.001, 1)))
                   Assert.Equal("Errori: 1", Testo(f, "LblErrori"))
                   Assert.True(Controllo(Of Label)(f, "LblGrazie").Visible)
                   Assert.Equal("Punti: 1", Testo(f, "LblPunti"))
                   Assert.StartsWith(Sbagliato, testi.Single())
                   ' For example, a message ending in 12,5 parses to 12.5; the comparison is to
                   ' three decimals, the same precision Scrivi rounds typed answers to.
                   Assert.Equal(giusto, Numero(testi.Single().Substring(Sbagliato.Length)), 3)
               End Sub)
    End Sub

    ''' <summary>
    ''' Neither an empty box nor non-numeric text counts as an error: each shows its own MessageBox,
    ''' the box is cleared, and the same round still takes a right answer for a point.
    ''' </summary>
    <Theory>
    <InlineData("Form2")> <InlineData("Form6")> <InlineData("Form7")> <InlineData("Form12")>
    Public Sub Un_box_vuoto_o_non_numerico_lascia_aperto_il_giro(gioco As String)
        Ui.Run(Sub()
                   Dim f = Apri(gioco)
                   Via(f)
                   Assert.Equal({"Inserisci un risultato prima di premere Invio."}, Invio(f, ""))
                   Assert.Equal({"Scrivi un numero valido"}, Invio(f, "tre"))
                   Assert.Equal("", Testo(f, "BoxRisultato"))
                   Assert.Equal("Punti: 0", Testo(f, "LblPunti"))
                   Assert.Equal("Errori: 0", Testo(f, "LblErrori"))
                   Assert.Empty(RispondiGiusto(f))
                   Assert.Equal("Punti: 1", Testo(f, "LblPunti"))
               End Sub)
    End Sub

    <Theory>
    <InlineData("Form2")> <InlineData("Form6")> <InlineData("Form7")> <InlineData("Form12")>
    Public Sub Il_tipo_sale_ogni_cinque_punti_e_il_ventesimo_chiude_la_partita(gioco As String)
        Ui.Run(Sub()
                   Dim f = Apri(gioco)
                   ' tipo is a private field of each game form, so it is read by reflection.
                   Dim tipo = f.GetType().GetField("tipo", BindingFlags.NonPublic Or BindingFlags.Instance)
                   Dim testi As List(Of String) = Nothing
                   For punti = 0 To 19
                       Via(f)
                       ' Before each answer the type is 1 + min(punti \ 5, 3): 0 to 4 points give
                       ' 1, 5 to 9 give 2, 10 to 14 give 3, and from 15 points it stays 4; at 12
                       ' points, 12 \ 5 = 2 gives 3.
                       Assert.Equal(1 + Math.Min(punti \ 5, 3), CInt(tipo.GetValue(f)))
                       testi = RispondiGiusto(f)
                       ' Only the twentieth right answer shows a MessageBox, and its first text is
                       ' the congratulation checked after the loop.
                       If punti < 19 Then Assert.Empty(testi)
                   Next
                   Assert.Equal("Punti: 20", Testo(f, "LblPunti"))
                   Assert.StartsWith("Complimenti, hai raggiunto 20 punti!", testi.First())
                   Assert.False(Controllo(Of Button)(f, "BtnVia").Visible)
                   Assert.False(Controllo(Of Panel)(f, "Panel1").Visible)
                   Assert.False(Orologio(f).Enabled)
                   ' Switching to another window and back must not restart the stopped timer once
                   ' the game is over.
                   Using altra As New Form()
                       Attivando(altra, f)
                   End Using
                   Assert.False(Orologio(f).Enabled, "resta fermo a partita finita")
               End Sub)
    End Sub

    ''' <summary>
    ''' The menu item's text names what the next click will do, so two clicks bring it back to its
    ''' starting text.
    ''' </summary>
    <Theory>
    <InlineData("Form2")> <InlineData("Form6")> <InlineData("Form7")> <InlineData("Form12")>
    Public Sub Disattiva_suoni_nomina_il_prossimo_clic(gioco As String)
        Ui.Run(Sub()
                   Dim f = Apri(gioco)
                   Dim suoni = Voce(f, "DisattivaSuoniToolStripMenuItem")
                   suoni.PerformClick()
                   Assert.Equal("Attiva suoni", suoni.Text)
                   suoni.PerformClick()
                   Assert.Equal("Disattiva suoni", suoni.Text)
               End Sub)
    End Sub

    ' Mono raises no Deactivate on the game while a modal dialog is open, so another window of the
    ' desktop takes the focus here.
    <Theory>
    <InlineData("Form2")> <InlineData("Form6")> <InlineData("Form7")> <InlineData("Form12")>
    Public Sub L_orologio_parte_al_primo_VIA_e_si_ferma_mentre_un_altra_finestra_e_attiva(gioco As String)
        Ui.Run(Sub()
                   Dim f = Apri(gioco)
                   Using altra As New Form()
                       ' The game first gets the focus back from another window, so the check that
                       ' the timer waits for VIA is made on a focused game.
                       Attivando(altra, f)
                       Assert.False(Orologio(f).Enabled, "fermo prima del primo VIA")
                       Assert.Equal("Tempo: 00:00", Testo(f, "LblTempo"))
                       Via(f)
                       Assert.True(Orologio(f).Enabled, "parte al VIA")
                       altra.Activate()
                       Attendi()
                       Assert.False(Orologio(f).Enabled, "fermo mentre l'altra finestra è attiva")
                       f.Activate()
                       ' Long enough after reactivation for the restarted timer to move the shown
                       ' time past 00:00.
                       Attendi(1500)
                       Assert.True(Orologio(f).Enabled, "riparte")
                       Assert.NotEqual("Tempo: 00:00", Testo(f, "LblTempo"))
                   End Using
               End Sub)
    End Sub

    ' Brings altra to the front, then the game back.
    Private Sub Attivando(altra As Form, gioco As Form)
        ' Each Attendi lets the window manager deliver the activation messages before the next
        ' step, so the game has handled them by the time the caller checks its timer.
        altra.Show()
        Attendi()
        gioco.Activate()
        Attendi()
    End Sub

    ''' <summary>
    ''' Each row pairs a game with a menu item and the form it opens as a modal dialog; Form7 is
    ''' checked only for the tour. ConModale presses BtnTorna as soon as the dialog shows, and
    ''' Single proves exactly one modal window opened.
    ''' </summary>
    <Theory>
    <InlineData("Form2", "IGrandiErbivoriToolStripMenuItem1", GetType(FrmErbivori))>
    <InlineData("Form6", "IGrandiCarnivoriToolStripMenuItem", GetType(FrmCarnivori))>
    <InlineData("Form12", "VolantiToolStripMenuItem1", GetType(FrmVolanti))>
    <InlineData("Form2", "TourNelGiurassicoToolStripMenuItem", GetType(FrmTour))>
    <InlineData("Form6", "TourNelGiurassicoToolStripMenuItem", GetType(FrmTour))>
    <InlineData("Form7", "TourNelGiurassicoToolStripMenuItem", GetType(FrmTour))>
    <InlineData("Form12", "TourNelGiurassicoToolStripMenuItem", GetType(FrmTour))>
    Public Sub Le_curiosita_si_aprono_e_Torna_al_gioco_le_chiude(gioco As String, voceMenu As String, curiosita As Type)
        Ui.Run(Sub()
                   Dim f = Apri(gioco)
                   Dim visti = ConModale(Sub() Voce(f, voceMenu).PerformClick(),
                                         Sub(c) Controllo(Of Button)(c, "BtnTorna").PerformClick())
                   Assert.IsType(curiosita, visti.Single())
                   Assert.False(visti.Single().Visible)
                   Assert.True(f.Visible)
                   Assert.True(f.Enabled)
               End Sub)
    End Sub
End Class
