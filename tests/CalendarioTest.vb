''' <summary>
''' Checks the calendar form by calling its private MostraMese with chosen months and reading the
''' day labels in Caselle. It then drives the caption through the previous and next buttons and the
''' exit menu.
''' </summary>
Public Class CalendarioTest
    Inherits ProvaModuli

    <Fact>
    Public Sub IlPrimoGiornoSottoIlSuoGiornoEILunghezzeDeiMesi()
        Dim Modulo As FormCalendario = Apri(Moduli.FormCalendario)
        Dim Caselle() As Label = Campo(Modulo, "Caselle")
        ' First day column, Monday being 0, and the month's length.
        For Each Prova In {(#2/1/2024#, 3, 29), (#2/1/2023#, 2, 28), (#2/1/2100#, 0, 28), (#12/1/2026#, 1, 31), (#6/1/2025#, 6, 30)}
            ' Feb 1 2024 is a Thursday, column 3, in a leap year; 2100 is not a leap year, being a
            ' century year not divisible by 400.
            Chiama(Modulo, "MostraMese", Prova.Item1)
            Dim Visibili = Caselle.Where(Function(c) c.Visible).ToArray()
            Assert.Equal(Prova.Item2, Array.IndexOf(Caselle, Visibili(0)))
            Assert.Equal(Prova.Item3, Visibili.Length)
            Assert.Equal(Enumerable.Range(1, Prova.Item3).Select(Function(n) n.ToString()), Visibili.Select(Function(c) c.Text))
        Next
    End Sub

    <Fact>
    Public Sub ApreSuOggiESiMuoveTraGliAnni()
        Impostazioni.Maiuscolo = True
        Dim Modulo As FormCalendario = Apri(Moduli.FormCalendario)
        Dim Caselle() As Label = Campo(Modulo, "Caselle")
        ' Maiuscolo was set, so the caption is the upper-case month and the year.
        Assert.Equal(Mesi(Date.Today.Month - 1).ToUpper() & " " & Date.Today.Year, Modulo.EtichettaMese.Text)
        Dim Oggi = Caselle.Where(Function(c) c.BackColor = Impostazioni.ColoreScansione).ToArray()
        Assert.Equal(Date.Today.Day.ToString(), Oggi.Single().Text)
        Assert.Equal("LUNEDÌ", DirectCast(Campo(Modulo, "Intestazioni"), Label())(0).Text)
        ' January 2027 makes the previous button cross back into 2026.
        Chiama(Modulo, "MostraMese", #1/20/2027#)
        Modulo.BottonePrecedente.PerformClick()
        Assert.Equal("DICEMBRE 2026", Modulo.EtichettaMese.Text)
        Modulo.BottoneSuccessivo.PerformClick()
        Modulo.BottoneSuccessivo.PerformClick()
        Assert.Equal("FEBBRAIO 2027", Modulo.EtichettaMese.Text)
        Modulo.mnuEsci.PerformClick()
        Assert.True(Moduli.FormMenu.Visible)
    End Sub
End Class
