''' <summary>
''' Tests the exercise forms shared by the day and month exercises through their private state:
''' Posti are the places, each Tag holding the name it expects; Mobili is the pile, where Mobili(i)
''' belongs at Posti(i); Evidenziato is the highlighted place. GeneraEsercizio deals a new round and
''' InCima gives the top label of the pile. Each test sets the input mode or feedback settings,
''' opens a form with ApriEsercizio, and plays a round by drag, click or key.
''' </summary>
Public Class EsercizioTest
    Inherits ProvaModuli

    Private Modulo As FormEsercizio
    Private Posti(), Mobili() As Label

    ''' <summary>
    ''' The arrays are read again at each opening, since each form holds its own.
    ''' </summary>
    Private Sub ApriEsercizio(ByVal Esercizio As FormEsercizio)
        Modulo = Apri(Esercizio)
        Posti = Campo(Modulo, "Posti")
        Mobili = Campo(Modulo, "Mobili")
    End Sub

    Private ReadOnly Property Evidenziato As Integer
        Get
            Return Campo(Modulo, "Evidenziato")
        End Get
    End Property

    ''' <summary>
    ''' The place where the name on top of the pile belongs.
    ''' </summary>
    Private Function PostoDellaCima() As Integer
        Return Array.IndexOf(Mobili, Chiama(Modulo, "InCima"))
    End Function

    <Fact>
    Public Sub GliEserciziUnoEDueInFila()
        ApriEsercizio(Moduli.FormGiorni1)
        Assert.Equal(Giorni, Posti.Select(Function(p) CStr(p.Tag)).ToArray())
        Assert.All(Posti, Sub(p) Assert.Equal("", p.Text))
        ' One distinct Top means the seven places sit on one row; the months take two.
        Assert.Equal(1, Posti.Select(Function(p) p.Top).Distinct().Count())
        ApriEsercizio(Moduli.FormMesi1)
        Assert.Equal(Mesi, Posti.Select(Function(p) CStr(p.Tag)).ToArray())
        Assert.Equal(2, Posti.Select(Function(p) p.Top).Distinct().Count())
        For Each Esercizio As FormEsercizio In {Moduli.FormGiorni2, Moduli.FormMesi2}
            ApriEsercizio(Esercizio)
            Dim Nomi() As String = If(Posti.Length = 7, Giorni, Mesi)
            ' Twenty rounds, since each round starts from a random name.
            For Giro As Integer = 1 To 20
                ' The order starts from a random name, placed from the start in place 0.
                Dim Primo As Integer = Array.IndexOf(Nomi, Posti(0).Tag)
                ' Example: Primo 3 among the days puts giovedì in place 0 and mercoledì in place
                ' 6.
                Assert.Equal(Enumerable.Range(0, Nomi.Length).Select(Function(i) Nomi((Primo + i) Mod Nomi.Length)).ToArray(), Posti.Select(Function(p) CStr(p.Tag)).ToArray())
                Assert.Equal(Posti(0).Tag, Posti(0).Text)
                Assert.Equal(1, Posti.Where(Function(p) p.Text <> "").Count())
                Assert.False(Mobili(0).Visible)
                Chiama(Modulo, "GeneraEsercizio")
            Next
        Next
    End Sub

    <Fact>
    Public Sub IGiorniInCerchioConTrascinamento()
        ApriEsercizio(Moduli.FormGiorni3)
        For Giro As Integer = 1 To 30
            ' The days turn by 1 to 5 places; with 2, place 0 holds mercoledì and place 6 martedì.
            Dim Spostamento As Integer = Array.IndexOf(Giorni, Posti(0).Tag)
            Assert.InRange(Spostamento, 1, 5)
            For Posto As Integer = 0 To 6
                Assert.Equal(Giorni((Posto + Spostamento) Mod 7), Posti(Posto).Tag)
            Next
            ' One place from 1 to 6 comes already filled, leaving six labels in the pile.
            Dim Fisso As Integer = Campo(Modulo, "Fisso")
            Assert.InRange(Fisso, 1, 6)
            Assert.Equal(Posti(Fisso).Tag, Posti(Fisso).Text)
            Assert.Equal(6, Mobili.Where(Function(m) m.Visible).Count())
            Chiama(Modulo, "GeneraEsercizio")
        Next
        ' A name dropped on another place stays in the pile; on its own place it stays there.
        Dim Mobile As Integer = Array.FindIndex(Mobili, Function(m) m.Visible)
        ' No real drag is started, so the Source field is set by hand before each drop.
        Imposta(Modulo, "Source", Mobili(Mobile))
        Lascia(Posti((Mobile + 1) Mod 7), Mobili(Mobile).Text)
        Assert.True(Mobili(Mobile).Visible And Modulo.ImgNo.Visible)
        Assert.Equal("Errati 1", Modulo.EtichettaErrati.Text)
        ' ToArray fixes the indexes first, as each correct drop hides its label while the loop
        ' runs.
        For Each Indice As Integer In Enumerable.Range(0, 7).Where(Function(i) Mobili(i).Visible).ToArray()
            Assert.False(Modulo.BottoneAvanti.Visible)
            Imposta(Modulo, "Source", Mobili(Indice))
            Lascia(Posti(Indice), Mobili(Indice).Text)
            Assert.Equal(Posti(Indice).Tag, Posti(Indice).Text)
        Next
        Assert.Equal("Esatti 6", Modulo.EtichettaEsatti.Text)
        Assert.True(Modulo.BottoneAvanti.Visible And Modulo.ImgSi.Visible)
        Modulo.BottoneAvanti.PerformClick()
        Assert.False(Modulo.BottoneAvanti.Visible)
        Assert.Equal(6, Mobili.Where(Function(m) m.Visible).Count())
    End Sub

    <Fact>
    Public Sub ClicSuiPostiConUtilizzaClic()
        ' With UtilizzaClic, clicking a place puts the top name there when it belongs.
        Impostazioni.UtilizzaClic = True
        ApriEsercizio(Moduli.FormGiorni3)
        Dim Cima As Integer = PostoDellaCima()
        Clicca(Posti((Cima + 1) Mod 7))
        Assert.Equal(1, Campo(Modulo, "Errati"))
        Clicca(Posti(Cima))
        Assert.Equal(1, Campo(Modulo, "Esatti"))
        Assert.False(Mobili(Cima).Visible)
        Assert.Equal(Posti(Cima).Tag, Posti(Cima).Text)
    End Sub

    <Fact>
    Public Sub TastieraFrecceEInvio()
        Impostazioni.ModalitaInput = 3
        ApriEsercizio(Moduli.FormGiorni1)
        Assert.False(Modulo.TimerScansione.Enabled)
        Assert.Equal(Color.Yellow, Posti(0).BackColor)
        ' From place 0, Left wraps to place 6; True means the form handled the key.
        Assert.True(Premi(Modulo, Keys.Left))
        Assert.Equal(6, Evidenziato)
        Assert.Equal({Color.White, Color.Yellow}, {Posti(0).BackColor, Posti(6).BackColor})
        ' Down and Right move forward, Up back; Space is not handled in keyboard mode.
        Premi(Modulo, Keys.Down)
        Assert.Equal(0, Evidenziato)
        Premi(Modulo, Keys.Up)
        Premi(Modulo, Keys.Right)
        Assert.False(Premi(Modulo, Keys.Space))
        Assert.Equal(0, Evidenziato)
        ' Enter on another place is wrong; on the top name's place it puts the name there.
        Do Until Evidenziato <> PostoDellaCima()
            Premi(Modulo, Keys.Right)
        Loop
        Premi(Modulo, Keys.Enter)
        Assert.Equal(1, Campo(Modulo, "Errati"))
        ' Seven times: FormGiorni1 has no filled place, so every name goes through the pile.
        For Fatti As Integer = 1 To 7
            Dim Posto As Integer = PostoDellaCima()
            Do Until Evidenziato = Posto
                Premi(Modulo, Keys.Right)
            Loop
            Premi(Modulo, Keys.Enter)
            Assert.Equal(Posti(Posto).Tag, Posti(Posto).Text)
        Next
        Assert.Equal(7, Campo(Modulo, "Esatti"))
        Assert.True(Modulo.BottoneAvanti.Visible)
        ' Once the round is over, the same key starts the next one.
        Premi(Modulo, Keys.Enter)
        Assert.False(Modulo.BottoneAvanti.Visible)
        Assert.All(Posti, Sub(p) Assert.Equal("", p.Text))
    End Sub

    <Fact>
    Public Sub ScansioneManualeSpazioEInvio()
        Impostazioni.ModalitaInput = 1
        ApriEsercizio(Moduli.FormMesi1)
        ' In manual scanning arrows are ignored; Space steps one place, twelve steps wrapping back
        ' to 0.
        Assert.False(Premi(Modulo, Keys.Right))
        For Passo As Integer = 1 To 12
            Premi(Modulo, Keys.Space)
            Assert.Equal(Passo Mod 12, Evidenziato)
        Next
        Dim Posto As Integer = PostoDellaCima()
        Do Until Evidenziato = Posto
            Premi(Modulo, Keys.Space)
        Loop
        Premi(Modulo, Keys.Enter)
        Assert.Equal(Posti(Posto).Tag, Posti(Posto).Text)
        Assert.Equal(1, Campo(Modulo, "Esatti"))
    End Sub

    <Fact>
    Public Sub ScansioneAutomaticaTimerESpazio()
        Impostazioni.ModalitaInput = 2
        Impostazioni.VelocitaScansione = 6
        Impostazioni.ColoreScansione = Color.Red
        ApriEsercizio(Moduli.FormMesi2)
        ' Speed 6 gives a 1500 ms interval; Enter is ignored here and Space selects.
        Assert.True(Modulo.TimerScansione.Enabled)
        Assert.Equal(1500, Modulo.TimerScansione.Interval)
        Assert.False(Premi(Modulo, Keys.Enter))
        For Passo As Integer = 1 To 12
            ' OnTick is raised directly instead of waiting for the timer.
            Chiama(Modulo.TimerScansione, "OnTick", EventArgs.Empty)
            Assert.Equal(Passo Mod 12, Evidenziato)
            Assert.Equal(Color.Red, Posti(Evidenziato).BackColor)
        Next
        Dim Posto As Integer = PostoDellaCima()
        Do Until Evidenziato = Posto
            Chiama(Modulo.TimerScansione, "OnTick", EventArgs.Empty)
        Loop
        Assert.True(Premi(Modulo, Keys.Space))
        Assert.Equal(Posti(Posto).Tag, Posti(Posto).Text)
    End Sub

    <Fact>
    Public Sub SenzaFeedbackOgniPostoPrendeIlNome()
        Impostazioni.ModalitaInput = 3
        ' With feedback off, Avanti and Ricomincia show from the start and a name goes to any
        ' chosen place, counted neither right nor wrong.
        Impostazioni.DisabilitaFeedback = True
        Impostazioni.Maiuscolo = True
        ApriEsercizio(Moduli.FormGiorni2)
        Assert.True(Modulo.BottoneAvanti.Visible And Modulo.BottoneRicomincia.Visible)
        ' Maiuscolo makes the tags themselves upper case.
        Assert.Equal(Posti(0).Tag.ToString().ToUpper(), Posti(0).Tag)
        Dim Posto As Integer = (PostoDellaCima() + 1) Mod 7
        Do Until Evidenziato = Posto
            Premi(Modulo, Keys.Right)
        Loop
        Dim Nome As String = Chiama(Modulo, "InCima").Text
        Premi(Modulo, Keys.Enter)
        Assert.Equal(Nome, Posti(Posto).Text)
        Assert.Equal({0, 0}, {Campo(Modulo, "Esatti"), Campo(Modulo, "Errati")})
        Assert.False(Modulo.ImgSi.Visible Or Modulo.ImgNo.Visible)
        ' Ricomincia deals again: six labels in the pile and only one place filled.
        Modulo.BottoneRicomincia.PerformClick()
        Assert.Equal(6, Mobili.Where(Function(m) m.Visible).Count())
        Assert.Equal(1, Posti.Where(Function(p) p.Text <> "").Count())
    End Sub
End Class
