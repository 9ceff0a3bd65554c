''' <summary>
''' Checks the index form. Each of its four game buttons hides it and shows the game with the
''' index's size and position, and the game's InformazioniSulProgramma menu item brings the index
''' back with the game's size and position. A maximized index opens its game covering the work area.
''' The instructions dialog closes with its Button1 and leaves the index usable. Closing the index
''' asks for confirmation, and answering No refuses it.
''' </summary>
Public Class IndiceTests
    <Theory>
    <InlineData("BtnAddizione", "Form2")>
    <InlineData("BtnSottrazione", "Form6")>
    <InlineData("BtnMoltiplicazione", "Form7")>
    <InlineData("BtnDivisione", "Form12")>
    Public Sub Ogni_pulsante_apre_il_suo_gioco_e_Indice_riporta_all_indice(pulsante As String, nome As String)
        Ui.Run(Sub()
                   Azzera()
                   Dim indice = Forma("Form1")
                   indice.Show()
                   Attendi()
                   ' Size and place are changed after showing, so they differ from the defaults
                   ' and the handoff to the game can be seen.
                   indice.Size = New Size(900, 640)
                   indice.Location = New Point(40, 30)
                   Attendi()
                   Controllo(Of Button)(indice, pulsante).PerformClick()
                   Attendi()
                   Dim gioco = Forma(nome)
                   Assert.True(gioco.Visible)
                   Assert.False(indice.Visible)
                   Assert.Equal(New Size(900, 640), gioco.Size)
                   Assert.Equal(New Point(40, 30), gioco.Location)

                   gioco.Size = New Size(1000, 700)
                   gioco.Location = New Point(20, 10)
                   Attendi()
                   Voce(gioco, "InformazioniSulProgrammaToolStripMenuItem").PerformClick()
                   Attendi()
                   Assert.True(indice.Visible)
                   Assert.False(gioco.Visible)
                   Assert.Equal(New Size(1000, 700), indice.Size)
                   Assert.Equal(New Point(20, 10), indice.Location)
               End Sub)
    End Sub

    ' Mono on 64 bits reads a shown window's maximized state back as Normal, so the index is
    ' maximized before it is shown and the game's maximized state is seen in its size.
    <Fact>
    Public Sub Una_finestra_ingrandita_passa_ingrandita_al_gioco()
        Ui.Run(Sub()
                   Azzera()
                   Dim indice = Forma("Form1")
                   indice.WindowState = FormWindowState.Maximized
                   ' A hidden form's button takes no PerformClick, so the click is raised as the button does.
                   GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Controllo(Of Button)(indice, "BtnAddizione"), {EventArgs.Empty})
                   ' Leaves time for the game to be shown and maximized before its size is read.
                   Attendi(1000)
                   Dim schermo = Screen.PrimaryScreen.WorkingArea
                   Assert.True(Forma("Form2").Visible)
                   ' The game counts as maximized when it spans the work area's full width and all
                   ' but 40 pixels of its height; And evaluates both sides, and the size is the
                   ' failure message.
                   Assert.True(Forma("Form2").Width >= schermo.Width And Forma("Form2").Height >= schermo.Height - 40, Forma("Form2").Size.ToString())
               End Sub)
    End Sub

    <Fact>
    Public Sub Istruzioni_si_aprono_e_Torna_al_gioco_le_nasconde()
        Ui.Run(Sub()
                   Azzera()
                   Dim indice = Forma("Form1")
                   indice.Show()
                   Dim visti = ConModale(Sub() Controllo(Of Button)(indice, "BtnIstruzioni").PerformClick(),
                                         Sub(f) Controllo(Of Button)(f, "Button1").PerformClick())
                   Assert.IsType(Of FrmIstruzioni)(visti.Single())
                   Assert.False(Forma("FrmIstruzioni").Visible)
                   Assert.True(indice.Visible)
                   Assert.True(indice.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub Chiudere_l_indice_chiede_conferma_e_No_lo_tiene_aperto()
        Ui.Run(Sub()
                   Azzera()
                   Dim indice = Forma("Form1")
                   indice.Show()
                   ' Answering No to the single confirmation MessageBox must leave the index
                   ' shown.
                   Dim testi = Messaggi(Sub() indice.Close(), DialogResult.No)
                   Assert.Equal({"Sei sicuro di voler uscire?"}, testi)
                   Assert.True(indice.Visible)
               End Sub)
    End Sub
End Class
