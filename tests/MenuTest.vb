''' <summary>
''' Checks the menu form: each of the seven buttons opens its exercise or the calendar, disposes the
''' menu and leaves the background form shown. It also checks the buttons hidden by input mode, the
''' cursor chosen by the settings, ColoreContrasto, and the sound routines with a pair that has no
''' files.
''' </summary>
Public Class MenuTest
    Inherits ProvaModuli

    <Fact>
    Public Sub OgniBottoneApreIlSuoModuloEChiudeIlMenu()
        ' Factories, not instances, so each read reaches the live default instance after earlier
        ' ones are closed.
        Dim Attesi As New Dictionary(Of String, Func(Of Form)) From {
            {"Button1", Function() Moduli.FormGiorni1}, {"Button2", Function() Moduli.FormGiorni2},
            {"Button3", Function() Moduli.FormGiorni3}, {"Button4", Function() Moduli.FormMesi1},
            {"Button5", Function() Moduli.FormMesi2}, {"Button6", Function() Moduli.FormMesi3},
            {"Button7", Function() Moduli.FormCalendario}}
        For Each Bottone In Attesi
            ' The menu disposed in the previous round is created anew here.
            Dim Menu As FormMenu = Apri(Moduli.FormMenu)
            DirectCast(Menu.Controls(Bottone.Key), Button).PerformClick()
            Application.DoEvents()
            Assert.True(Bottone.Value.Invoke().Visible, Bottone.Key)
            Assert.True(Menu.IsDisposed, Bottone.Key)
            Assert.True(Moduli.FormSfondo.Visible)
            Bottone.Value.Invoke().Close()
        Next
        Apri(Moduli.FormMenu).mnuConf.PerformClick()
        Assert.True(Moduli.FormConfigura.Visible)
    End Sub

    <Fact>
    Public Sub IlMenuNascondeTreBottoniFuoriDalMouse()
        Impostazioni.ModalitaInput = 1
        Dim Menu As FormMenu = Apri(Moduli.FormMenu)
        ' In manual scanning, mode 1, Button3, Button6 and Button7 are hidden; mode 0 shows them.
        Assert.False(Menu.Button3.Visible Or Menu.Button6.Visible Or Menu.Button7.Visible)
        Assert.True(Menu.Button1.Visible And Menu.Button2.Visible And Menu.Button4.Visible And Menu.Button5.Visible)
        Menu.Close()
        Impostazioni.ModalitaInput = 0
        Menu = Apri(Moduli.FormMenu)
        Assert.True(Menu.Button3.Visible And Menu.Button6.Visible And Menu.Button7.Visible)
    End Sub

    <Fact>
    Public Sub IlCursoreDelProgrammaSoloSePermesso()
        Assert.Equal(Cursors.Default, Apri(Moduli.FormMenu).Cursor)
        Moduli.FormMenu.Close()
        Impostazioni.UtilizzaCursoriProgramma = True
        Assert.Equal(Cursors.Hand, Apri(Moduli.FormMenu).Cursor)
    End Sub

    <Fact>
    Public Sub ColoreContrastoLeggibile()
        ' Light colors get black text, dark ones white.
        Assert.Equal(Color.Black, ColoreContrasto(Color.White))
        Assert.Equal(Color.Black, ColoreContrasto(Color.Yellow))
        Assert.Equal(Color.White, ColoreContrasto(Color.Blue))
        Assert.Equal(Color.White, ColoreContrasto(Color.Black))
    End Sub

    <Fact>
    Public Sub SuonoSenzaFileNonDaErrore()
        ' Pair 99 has no files; SuonoSi and SuonoNo must return without throwing, and the pair-2
        ' files are still there.
        Impostazioni.SuoniRinforzoNumero = 99
        SuonoSi()
        SuonoNo()
        Assert.True(IO.File.Exists(NomeCartellaSuoni & "si2.wav") And IO.File.Exists(NomeCartellaPredefinitaImmaginiRinforzo & "no2.gif"))
    End Sub
End Class
