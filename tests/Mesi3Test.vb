''' <summary>
''' Tests FormMesi3, the month circle, through its private arrays: EtichetteFerme are the fixed
''' labels, one per panel in PanelPosto, each Tag holding the month it expects; EtichetteMobili is
''' the pile, where label i belongs in panel i; NumeroPerClic is the pile order and
''' EtichettaDaInserire the position in it. Each round turns the months, fills one place and stacks
''' the rest. Tests play it by drag, by click, and with feedback off.
''' </summary>
Public Class Mesi3Test
    Inherits ProvaModuli

    Private Modulo As FormMesi3
    Private Ferme(), Mobili() As Label
    Private Pannelli() As Panel

    ''' <summary>
    ''' The arrays are read again after each opening, since a reopened form is a new instance.
    ''' </summary>
    Private Sub ApriEsercizio()
        Modulo = Apri(Moduli.FormMesi3)
        Ferme = Campo(Modulo, "EtichetteFerme")
        Mobili = Campo(Modulo, "EtichetteMobili")
        Pannelli = Campo(Modulo, "PanelPosto")
    End Sub

    ''' <summary>
    ''' The label on top of the pile, the next one that a click places.
    ''' </summary>
    Private Function InCima() As Label
        ' EtichettaDaInserire indexes NumeroPerClic, whose entry indexes the pile.
        Return Mobili(Campo(Modulo, "NumeroPerClic")(Campo(Modulo, "EtichettaDaInserire")))
    End Function

    <Fact>
    Public Sub IlGiroIlMesePostoELaPila()
        ApriEsercizio()
        ' Default colors: blue background form, white exercise form and panels, black text.
        Assert.Equal({Color.Blue, Color.White, Color.White, Color.Black}, {Moduli.FormSfondo.BackColor, Modulo.BackColor, Pannelli(0).BackColor, Ferme(0).ForeColor})
        For Giro As Integer = 1 To 40
            ' The months keep their order around the circle, turned by 1 to 10 places.
            Dim Spostamento As Integer = Array.IndexOf(Mesi, Ferme(0).Tag)
            Assert.InRange(Spostamento, 1, 10)
            For Posto As Integer = 0 To 11
                Assert.Equal(Mesi((Posto + Spostamento) Mod 12), Ferme(Posto).Tag)
            Next
            ' The prefilled place is between 1 and 11, and its pile label is hidden.
            Dim Fisso As Integer = Campo(Modulo, "PostoFisso")
            Assert.InRange(Fisso, 1, 11)
            Assert.Equal(Ferme(Fisso).Tag, Ferme(Fisso).Text)
            Assert.False(Mobili(Fisso).Visible)
            ' The pile holds each label once, NumeroPerClic(0) in front of all the others.
            Dim Pila() As Integer = Campo(Modulo, "NumeroPerClic")
            Assert.Equal(Enumerable.Range(0, 12), Pila.OrderBy(Function(x) x))
            For i As Integer = 0 To 10
                ' A lower child index is drawn in front, so each pile entry lies above the next.
                Assert.True(Modulo.Controls.GetChildIndex(Mobili(Pila(i))) < Modulo.Controls.GetChildIndex(Mobili(Pila(i + 1))))
            Next
            Chiama(Modulo, "GeneraEsercizio")
        Next
    End Sub

    <Fact>
    Public Sub MaiuscoloPoiMinuscolo()
        Impostazioni.Maiuscolo = True
        ApriEsercizio()
        Assert.All(Mobili, Sub(m) Assert.Equal(m.Text.ToUpper(), m.Text))
        Assert.Contains("GENNAIO", Mobili.Select(Function(m) m.Text))
        ' Exit returns to the menu; the reopened form is a new one that reads Maiuscolo off.
        Modulo.mnuEsci.PerformClick()
        Assert.True(Moduli.FormMenu.Visible)
        Impostazioni.Maiuscolo = False
        ApriEsercizio()
        ' Sorted on both sides, since the pile order is random.
        Assert.Equal(Mesi.OrderBy(Function(x) x), Mobili.Select(Function(m) m.Text).OrderBy(Function(x) x))
    End Sub

    <Fact>
    Public Sub TrascinareGiustoESbagliato()
        Impostazioni.ImmagineRinforzo = 2
        ApriEsercizio()
        Assert.Equal(Colore(New Bitmap(NomeCartellaPredefinitaImmaginiRinforzo & "si2.gif")), Colore(Modulo.ImgSi.Image))
        ' A right drop shows the fixed label with the month and hides the pile label.
        Dim Giusto As Integer = Array.FindIndex(Mobili, Function(m) m.Visible)
        Imposta(Modulo, "Source", Mobili(Giusto))
        Lascia(Pannelli(Giusto), Mobili(Giusto).Text)
        Assert.True(Ferme(Giusto).Visible And Not Mobili(Giusto).Visible)
        Assert.Equal(Mobili(Giusto).Text, Ferme(Giusto).Text)
        Assert.Equal("Esatti 1", Modulo.EtichettaEsatti.Text)
        Assert.True(Modulo.ImgSi.Visible And Not Modulo.ImgNo.Visible)

        Dim Altro As Integer = Array.FindIndex(Mobili, Function(m) m.Visible)
        ' The panel after the label's own is always a wrong one.
        Dim Sbagliato As Integer = (Altro + 1) Mod 12
        Dim Prima As String = Ferme(Sbagliato).Text
        Imposta(Modulo, "Source", Mobili(Altro))
        Lascia(Pannelli(Sbagliato), Mobili(Altro).Text)
        Assert.True(Mobili(Altro).Visible)
        ' A wrong drop leaves the fixed label's text as it was and the pile label in place.
        Assert.Equal(Prima, Ferme(Sbagliato).Text)
        Assert.Equal("Errati 1", Modulo.EtichettaErrati.Text)
        Assert.True(Modulo.ImgNo.Visible And Not Modulo.ImgSi.Visible)

        ' Azzera zeroes both counters and hides the wrong-answer picture.
        Modulo.mnuAzzera.PerformClick()
        Assert.Equal("Esatti 0 Errati 0", Modulo.EtichettaEsatti.Text & " " & Modulo.EtichettaErrati.Text)
        Assert.False(Modulo.ImgNo.Visible)
    End Sub

    <Fact>
    Public Sub ClicGiustiESbagliatiFinoAllaFineDelGiro()
        Impostazioni.UtilizzaClic = True
        ApriEsercizio()
        ' The pile itself takes no clicks; only the places do.
        For Each Mobile As Label In Mobili
            Clicca(Mobile)
        Next
        Assert.Equal({0, 0}, {Campo(Modulo, "Esatti"), Campo(Modulo, "Errati")})
        Dim Cima As Label = InCima()
        ' A click on the next panel's label is wrong and leaves the top label in the pile.
        Clicca(Ferme((Array.IndexOf(Mobili, Cima) + 1) Mod 12))
        Assert.Equal(1, Campo(Modulo, "Errati"))
        Assert.True(Cima.Visible)
        ' Eleven, since one place came prefilled.
        For Fatti As Integer = 1 To 11
            Assert.False(Modulo.BottoneAvanti.Visible)
            Cima = InCima()
            Clicca(Ferme(Array.IndexOf(Mobili, Cima)))
            Assert.False(Cima.Visible)
        Next
        Assert.Equal(11, Campo(Modulo, "Esatti"))
        Assert.True(Modulo.BottoneAvanti.Visible)
        ' Every fixed label now shows its own month.
        Assert.True(Ferme.All(Function(f) f.Text = f.Tag))
        Modulo.BottoneAvanti.PerformClick()
        Assert.False(Modulo.BottoneAvanti.Visible)
        Assert.Equal(11, Mobili.Where(Function(m) m.Visible).Count())
    End Sub

    <Fact>
    Public Sub SenzaFeedbackOgniPostoPrendeOgniMese()
        ' With feedback off, the counters and Azzera are hidden, and a drop on a wrong panel is
        ' taken anyway.
        Impostazioni.DisabilitaFeedback = True
        ApriEsercizio()
        Assert.True(Modulo.BottoneAvanti.Visible And Modulo.BottoneRicomincia.Visible)
        Assert.False(Modulo.EtichettaEsatti.Visible Or Modulo.mnuAzzera.Visible)
        Dim Mobile As Integer = Array.FindIndex(Mobili, Function(m) m.Visible)
        Dim Posto As Integer = (Mobile + 1) Mod 12
        Imposta(Modulo, "Source", Mobili(Mobile))
        Lascia(Pannelli(Posto), Mobili(Mobile).Text)
        Assert.Equal(Mobili(Mobile).Text, Ferme(Posto).Text)
        Assert.False(Mobili(Mobile).Visible Or Modulo.ImgSi.Visible Or Modulo.ImgNo.Visible)
        Assert.Equal({0, 0}, {Campo(Modulo, "Esatti"), Campo(Modulo, "Errati")})
        ' Ricomincia deals again: eleven labels in the pile and only the prefilled place matching.
        Modulo.BottoneRicomincia.PerformClick()
        Assert.Equal(11, Mobili.Where(Function(m) m.Visible).Count())
        Assert.Equal(1, Ferme.Where(Function(f) f.Text = f.Tag).Count())
    End Sub
End Class
