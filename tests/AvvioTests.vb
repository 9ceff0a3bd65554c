Imports System.Reflection
Imports Calcoli_giurassici.My

Public Class AvvioTests
    <Fact>
    Public Sub L_avvio_apre_l_indice_con_le_sue_figure()
        Ui.Run(Sub()
                   Azzera()
                   Dim avvio As New MyApplication()
                   ' Reflection calls the non-public OnCreateMainForm, as the application's
                   ' startup does, without starting a message loop.
                   GetType(MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(avvio, Nothing)
                   Dim indice = Forma("Form1")
                   ' The designed size is taken before Show, so the test can check that
                   ' VisibleChanged left it unchanged.
                   Dim progettata = indice.Size
                   Assert.Same(indice, GetType(MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(avvio))
                   indice.Show()
                   Attendi()
                   Assert.True(indice.Visible)
                   Assert.Equal(progettata, indice.Size)
                   Assert.NotNull(indice.BackgroundImage)
                   ' The title picture must load from the resources.
                   Assert.NotNull(Controllo(Of PictureBox)(indice, "PicTitolo").Image)
               End Sub)
    End Sub

    <Fact>
    Public Sub Ogni_form_legge_le_sue_risorse()
        Ui.Run(Sub()
                   Azzera()
                   ' Each of the four game forms must load its icon.
                   For Each gioco In {"Form2", "Form6", "Form7", "Form12"}
                       Assert.NotNull(Forma(gioco).Icon)
                   Next
                   Dim testi = {"FrmErbivori.Label1", "FrmHelp2.Label1", "FrmHelp3.Label1", "FrmIstruzioni.LblIstruzioni",
                                "FrmTour.Label1", "FrmTour.Label2", "FrmVolanti.Label1", "FrmVolanti.Label2", "FrmVolanti.Label4"}
                   For Each t In testi
                       ' Each entry names a form and a control, separated by a dot.
                       Dim parti = t.Split("."c)
                       ' The text must not be empty or only white space.
                       Assert.False(String.IsNullOrWhiteSpace(Testo(Forma(parti(0)), parti(1))), t)
                   Next
               End Sub)
    End Sub
End Class
