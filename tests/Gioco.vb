Imports System.Globalization
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports Programma = Calcoli_giurassici.My.MyProject

''' <summary>
''' Drives the program's forms as a child does, by the names of their controls, which the four
''' games share; the forms are the program's own default instances (My.Forms).
''' </summary>
Public Module Gioco
    Public ReadOnly Italiano As New CultureInfo("it-IT")
    Private ReadOnly Tutte As String() = {"Form1", "Form2", "Form6", "Form7", "Form12", "FrmHelp2", "FrmHelp3",
        "FrmErbivori", "FrmCarnivori", "FrmVolanti", "FrmTour", "FrmIstruzioni"}

    Public Function Forma(nome As String) As Form
        Return CType(Programma.Forms.GetType().GetProperty(nome).GetValue(Programma.Forms), Form)
    End Function

    ''' <summary>Drops every form, so the next use makes it anew, and the saved layout.</summary>
    Public Sub Azzera()
        For Each nome In Tutte
            Programma.Forms.GetType().GetProperty(nome).SetValue(Programma.Forms, Nothing)
        Next
        LayoutManager.LastState = FormWindowState.Normal
        LayoutManager.LastSize = Size.Empty
        LayoutManager.HasLocation = False
    End Sub

    ''' <summary>Starts anew from the index, as the program does, and opens a game with its button.</summary>
    Public Function Apri(gioco As String) As Form
        Azzera()
        Forma("Form1").Show()
        Dim pulsanti As New Dictionary(Of String, String) From {
            {"Form2", "BtnAddizione"}, {"Form6", "BtnSottrazione"}, {"Form7", "BtnMoltiplicazione"}, {"Form12", "BtnDivisione"}}
        Controllo(Of Button)(Forma("Form1"), pulsanti(gioco)).PerformClick()
        Attendi(100)
        Return Forma(gioco)
    End Function

    Public Function Controllo(Of T As Control)(f As Form, nome As String) As T
        Return CType(f.Controls.Find(nome, True).Single(), T)
    End Function

    Public Function Voce(f As Form, nome As String) As ToolStripMenuItem
        Return Voci(Controllo(Of MenuStrip)(f, "MenuStrip1").Items).Single(Function(v) v.Name = nome)
    End Function

    ' Mono's ToolStripItemCollection.Find does not look into the drop-down menus.
    Private Function Voci(elenco As ToolStripItemCollection) As IEnumerable(Of ToolStripMenuItem)
        Dim tutte = elenco.OfType(Of ToolStripMenuItem)()
        Return tutte.Concat(tutte.SelectMany(Function(v) Voci(v.DropDownItems)))
    End Function

    Public Function Orologio(f As Form) As Windows.Forms.Timer
        Return CType(f.GetType().GetProperty("Timer1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Windows.Forms.Timer)
    End Function

    Public Function Testo(f As Form, nome As String) As String
        Return Controllo(Of Control)(f, nome).Text
    End Function

    Public Sub ScegliLivello(f As Form, livello As Integer)
        Dim voci = {"NumeriInteriEntro9999ToolStripMenuItem", "NumeriInteriEntro99999ToolStripMenuItem", "NumeriDecimaliToolStripMenuItem"}
        Voce(f, voci(livello - 1)).PerformClick()
    End Sub

    Public Sub Via(f As Form)
        Controllo(Of Button)(f, "BtnVia").PerformClick()
    End Sub

    ''' <summary>Types testo in the box and presses Enter; returns the texts of the MessageBoxes that follow.</summary>
    Public Function Invio(f As Form, testo As String) As List(Of String)
        Dim box = Controllo(Of TextBox)(f, "BoxRisultato")
        box.Text = testo
        Dim tasto As New KeyEventArgs(Keys.Enter)
        Return Messaggi(Sub() GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {tasto}))
    End Function

    ''' <summary>Works out the result of the question on LblCalcolo, as a child reads it.</summary>
    Public Function Calcola(domanda As String) As Double
        Dim t = domanda.Replace("=", "").Trim()
        If t.StartsWith("la metà di ") Then Return Numero(t.Substring(11)) / 2
        Dim m = Regex.Match(t, "^(\S+) ([-+x:]) (\S+)(?: (.+))?$")
        Assert.True(m.Success, "Domanda non letta: " & domanda)
        Dim a = Numero(m.Groups(1).Value)
        Dim b = Numero(m.Groups(3).Value)
        If m.Groups(4).Success Then
            Dim ordini As New Dictionary(Of String, Double) From {
                {"unità", 1}, {"decina", 10}, {"decine", 10}, {"centinaio", 100}, {"centinaia", 100},
                {"migliaio", 1000}, {"migliaia", 1000}, {"decina di migliaia", 10000}, {"decine di migliaia", 10000},
                {"decimo", 0.1}, {"decimi", 0.1}, {"centesimo", 0.01}, {"centesimi", 0.01}}
            b *= ordini(m.Groups(4).Value)
        End If
        Select Case m.Groups(2).Value
            Case "+" : Return a + b
            Case "-" : Return a - b
            Case "x" : Return a * b
            Case Else : Return a / b
        End Select
    End Function

    Public Function Numero(testo As String) As Double
        Return Double.Parse(testo.Trim(), NumberStyles.Number, Italiano)
    End Function

    ''' <summary>The answer as a child types it: whole, or with a decimal comma.</summary>
    Public Function Scrivi(valore As Double) As String
        Return Math.Round(valore, 3).ToString("0.###", Italiano)
    End Function

    ''' <summary>Answers the open question right; returns the MessageBoxes that follow.</summary>
    Public Function RispondiGiusto(f As Form) As List(Of String)
        Return Invio(f, Scrivi(Calcola(Testo(f, "LblCalcolo"))))
    End Function
End Module
