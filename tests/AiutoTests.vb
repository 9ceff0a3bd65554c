''' <summary>
''' SOS Calcolo: FrmHelp2 serves addition and subtraction, FrmHelp3 multiplication and division. Each is
''' one instance, hidden between uses, that takes the operation of the game that opens it.
''' </summary>
Public Class AiutoTests
    ' Opens the help from the game, reads it once it is active, tries each lesson and closes it.
    Private Function ApriAiuto(gioco As Form, lezioni As String()) As Form
        ' The second action gets the opened help form h and makes its checks while the help is
        ' still open.
        Dim visti = ConModale(Sub() Voce(gioco, "SOSCalcoloToolStripMenuItem").PerformClick(),
                              Sub(h)
                                  Attendi()
                                  For Each lezione In lezioni
                                      Dim figura = Controllo(Of PictureBox)(h, "PicHelp")
                                      ' The picture is cleared before each click, so NotNull
                                      ' proves that this lesson set the image.
                                      figura.Image = Nothing
                                      Voce(h, lezione).PerformClick()
                                      Assert.NotNull(figura.Image)
                                      Assert.True(figura.Visible, lezione)
                                      Assert.False(Controllo(Of Label)(h, "Label1").Visible)
                                  Next
                                  ' The title is copied into Tag before closing, so the caller can
                                  ' still check it after the help is hidden.
                                  h.Tag = h.Text
                                  Controllo(Of Button)(h, "BtnTorna").PerformClick()
                              End Sub)
        ' Single requires exactly one help form; after BtnTorna it must be hidden and the game
        ' usable again.
        Assert.False(visti.Single().Visible)
        Assert.True(gioco.Enabled)
        Return visti.Single()
    End Function

    <Fact>
    Public Sub SOS_Calcolo_apre_FrmHelp2_per_la_sottrazione_e_poi_per_l_addizione()
        Ui.Run(Sub()
                   Dim lezioni = {"LaCifraCheCambiaToolStripMenuItem", "PosizioneDelleCifreToolStripMenuItem",
                                  "ITrucchettiDel9ToolStripMenuItem", "ClassiEdOrdiniToolStripMenuItem"}
                   Dim sottrazione = Apri("Form6")
                   Dim aiuto = ApriAiuto(sottrazione, lezioni)
                   Assert.Equal("SOS Calcolo - SOTTRAZIONE", aiuto.Tag)
                   ' Subtraction gives the help its own background colour.
                   Assert.Equal(Color.FromArgb(252, 177, 93).ToArgb(), aiuto.BackColor.ToArgb())

                   Voce(sottrazione, "AddizioneToolStripMenuItem").PerformClick()
                   ' Assert.Same shows that one help instance is reused, now switched to addition
                   ' with a different colour.
                   Assert.Same(aiuto, ApriAiuto(Forma("Form2"), lezioni))
                   Assert.Equal("SOS Calcolo - ADDIZIONE", aiuto.Tag)
                   Assert.Equal(Color.FromArgb(173, 255, 47).ToArgb(), aiuto.BackColor.ToArgb())
               End Sub)
    End Sub

    <Fact>
    Public Sub SOS_Calcolo_apre_FrmHelp3_per_la_divisione_e_poi_per_la_moltiplicazione()
        Ui.Run(Sub()
                   Dim lezioni = {"X10X100X1000ToolStripMenuItem", "TrucchettiZEROCINQUEToolStripMenuItem",
                                  "FattoriDecimaliToolStripMenuItem", "MoltiplicazioniSpecialiToolStripMenuItem"}
                   Dim divisione = Apri("Form12")
                   Dim aiuto = ApriAiuto(divisione, lezioni)
                   Assert.Equal("SOS Calcolo - DIVISIONE", aiuto.Tag)
                   ' For division, the first lesson is labelled with colons and the
                   ' distributive-property lesson is hidden.
                   Assert.Equal(":10, :100, :1000", Voce(aiuto, "X10X100X1000ToolStripMenuItem").Text)
                   Assert.False(Voce(aiuto, "ProprietàDistributivaToolStripMenuItem").Visible)

                   Voce(divisione, "MoltiplicazioneToolStripMenuItem").PerformClick()
                   ' Multiplication adds the distributive-property lesson to the four shared ones.
                   Assert.Same(aiuto, ApriAiuto(Forma("Form7"), lezioni.Concat({"ProprietàDistributivaToolStripMenuItem"}).ToArray()))
                   Assert.Equal("SOS Calcolo - MOLTIPLICAZIONE", aiuto.Tag)
                   Assert.Equal("x10, x100, x1000", Voce(aiuto, "X10X100X1000ToolStripMenuItem").Text)
                   Assert.Equal(Color.FromArgb(32, 178, 170).ToArgb(), aiuto.BackColor.ToArgb())
               End Sub)
    End Sub
End Class
