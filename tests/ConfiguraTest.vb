''' <summary>
''' Exercises the configuration form through its own controls and reads the effects in the shared
''' settings. It covers saving on exit, the controls each input mode shows, the scan-speed bar, the
''' reinforcement picture and sound pairs found on disk, the feedback switches and the reset button.
''' Tests that touch the saved file or the sounds folder put both back before ending.
''' </summary>
Public Class ConfiguraTest
    Inherits ProvaModuli

    <Fact>
    Public Sub EsciSalvaLeImpostazioniPerLaProssimaPartenza()
        Dim Modulo As FormConfigura = Apri(Moduli.FormConfigura)
        ' Keyboard is mode 3, and the menu shown after exit hides Button6 under it.
        Modulo.CheckBoxMaiuscoloMinuscolo.Checked = True
        Modulo.RadioButtonTastiera.Checked = True
        Modulo.EsciToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.True(Moduli.FormMenu.Visible)
        Assert.False(Moduli.FormMenu.Button6.Visible)
        ' A new settings object reads the file, as the next start does; the untouched settings too.
        Dim Lette As New Giorni_e_mesi.My.MySettings()
        Assert.True(Lette.Maiuscolo)
        Assert.Equal(3, Lette.ModalitaInput)
        Assert.Equal(Color.Black, Lette.ColoreTesto)
        Assert.Equal(4, Lette.VelocitaScansione)
        ' Defaults are saved again so the file written by the exit does not carry into later runs.
        Impostazioni.Reset()
        Impostazioni.Save()
    End Sub

    <Fact>
    Public Sub OgniModalitaDiInputMostraISuoiControlli()
        Dim Modulo As FormConfigura = Apri(Moduli.FormConfigura)
        ' A control on an unselected tab reports Visible False, so the tab holding these controls
        ' is selected first.
        Modulo.TabControl1.SelectedTab = Modulo.TabPage1
        ' Each tuple holds a radio button, the mode it stores, then whether the scan bar with its
        ' label, the scan color button and the click box are shown.
        Dim Prove = {(Modulo.RadioButtonTastiera, 3, False, True, False),
                     (Modulo.RadioButtonScansioneAutomatica, 2, True, True, False),
                     (Modulo.RadioButtonScansioneManuale, 1, False, True, False),
                     (Modulo.RadioButtonTastieraMouse, 0, False, False, True)}
        For Each Prova In Prove
            Prova.Item1.Checked = True
            Assert.Equal(Prova.Item2, Impostazioni.ModalitaInput)
            Assert.Equal(Prova.Item3, Modulo.HScrollBarScansione.Visible And Modulo.LabelScansione.Visible)
            Assert.Equal(Prova.Item4, Modulo.ButtonColoreScansione.Visible)
            Assert.Equal(Prova.Item5, Modulo.CheckBoxClick.Visible)
        Next
        Modulo.CheckBoxClick.Checked = True
        Modulo.CheckBoxIcone.Checked = True
        Assert.True(Impostazioni.UtilizzaClic And Impostazioni.UtilizzaCursoriProgramma)
    End Sub

    <Fact>
    Public Sub LaBarraDiScansioneScriveLaVelocita()
        Dim Modulo As FormConfigura = Apri(Moduli.FormConfigura)
        ' Speed 4 is the default; 6 shows as 1500 ms.
        Assert.Equal(4, Modulo.HScrollBarScansione.Value)
        Scorri(Modulo.HScrollBarScansione, 6)
        Assert.Equal(6, Impostazioni.VelocitaScansione)
        Assert.Equal("Tempo scansione 1500 ms", Modulo.LabelScansione.Text)
    End Sub

    <Fact>
    Public Sub LeBarreDelRinforzoScelgonoTraLeCoppieSpedite()
        Impostazioni.ImmagineRinforzo = 9
        Impostazioni.SuoniRinforzoNumero = 9
        Dim Modulo As FormConfigura = Apri(Moduli.FormConfigura)
        ' A missing pair falls back: the pictures to ImageList1's own pair, the sounds to pair 1.
        Assert.Equal(0, Impostazioni.ImmagineRinforzo)
        Assert.Equal(Color.Green.ToArgb(), Colore(Modulo.ImgSi.Image))
        Assert.Equal(1, Impostazioni.SuoniRinforzoNumero)
        ' Both bars span pairs 1 to 2, the pairs found on disk.
        Assert.Equal({1, 2, 1}, {Modulo.HScrollBarImmaginiRinforzo.Minimum, Modulo.HScrollBarImmaginiRinforzo.Maximum, Modulo.HScrollBarImmaginiRinforzo.Value})
        Assert.Equal({1, 2, 1}, {Modulo.HScrollBarSuoni.Minimum, Modulo.HScrollBarSuoni.Maximum, Modulo.HScrollBarSuoni.Value})
        Scorri(Modulo.HScrollBarImmaginiRinforzo, 2)
        Scorri(Modulo.HScrollBarSuoni, 2)
        Assert.Equal(2, Impostazioni.ImmagineRinforzo)
        ' Pictures are compared by the sampled pixel of the pair-2 files.
        Assert.Equal(Colore(New Bitmap(NomeCartellaPredefinitaImmaginiRinforzo & "si2.gif")), Colore(Modulo.ImgSi.Image))
        Assert.Equal(Colore(New Bitmap(NomeCartellaPredefinitaImmaginiRinforzo & "no2.gif")), Colore(Modulo.ImgNo.Image))
        Assert.Equal(2, Impostazioni.SuoniRinforzoNumero)
    End Sub

    <Fact>
    Public Sub SenzaCoppieDiSuoniLaConfigurazioneSiApre()
        ' The path ends in a separator for joining file names; trimmed, the folder is renamed to a
        ' sibling instead of being moved inside itself.
        Dim Cartella As String = NomeCartellaSuoni.TrimEnd(IO.Path.DirectorySeparatorChar)
        IO.Directory.Move(Cartella, Cartella & ".via")
        Try
            Dim Modulo As FormConfigura = Apri(Moduli.FormConfigura)
            ' Without any sound pair the bar still starts at 1.
            Assert.Equal({1, 1}, {Modulo.HScrollBarSuoni.Minimum, Modulo.HScrollBarSuoni.Value})
        Finally
            ' Runs even when an assertion fails, so later tests still find the sounds.
            IO.Directory.Move(Cartella & ".via", Cartella)
        End Try
    End Sub

    <Fact>
    Public Sub SuoniENessunFeedbackMostranoENascondonoIControlli()
        Impostazioni.SuoniRinforzo = False
        Dim Modulo As FormConfigura = Apri(Moduli.FormConfigura)
        ' Page 3 holds the feedback controls and is selected for the same reason as TabPage1.
        Modulo.TabControl1.SelectedTab = Modulo.TabPage3
        Dim Suoni = {Modulo.HScrollBarSuoni, Modulo.ButtonSuonoSi, Modulo.ButtonSuonoNo}
        Dim Tutti = Suoni.Concat({Modulo.CheckBoxSuoniAttivi, Modulo.ImgSi, Modulo.ImgNo, Modulo.HScrollBarImmaginiRinforzo}).ToArray()
        Assert.All(Suoni, Sub(c) Assert.False(c.Visible))
        Modulo.CheckBoxSuoniAttivi.Checked = True
        Assert.All(Suoni, Sub(c) Assert.True(c.Visible))
        ' No feedback hides every feedback control, the sound box and pictures included; clearing
        ' it shows them all again, the sounds too since their box is still checked.
        Modulo.CheckBoxNessunFeedback.Checked = True
        Assert.True(Impostazioni.DisabilitaFeedback)
        Assert.All(Tutti, Sub(c) Assert.False(c.Visible))
        Modulo.CheckBoxNessunFeedback.Checked = False
        Assert.All(Tutti, Sub(c) Assert.True(c.Visible))
    End Sub

    <Fact>
    Public Sub MaiuscoloCambiaICampioniEReimpostaTornaAiPredefiniti()
        Dim Modulo As FormConfigura = Apri(Moduli.FormConfigura)
        Modulo.CheckBoxMaiuscoloMinuscolo.Checked = True
        ' The sample label shows Tuesday, in upper case once the box is checked.
        Assert.Equal("MARTEDÌ", Modulo._LabelFontSelezionato_1.Text)
        Modulo.RadioButtonScansioneAutomatica.Checked = True
        Scorri(Modulo.HScrollBarScansione, 9)
        Modulo.CheckBoxNessunFeedback.Checked = True
        ' Reset restores defaults in both the settings and the controls: mode 0 with the mouse
        ' radio checked, speed 4 on the bar, the sample back in lower case.
        Clicca(Modulo.ButtonReimposta)
        Assert.False(Impostazioni.Maiuscolo Or Impostazioni.DisabilitaFeedback)
        Assert.Equal({0, 4}, {Impostazioni.ModalitaInput, Impostazioni.VelocitaScansione})
        Assert.Equal("martedì", Modulo._LabelFontSelezionato_1.Text)
        Assert.True(Modulo.RadioButtonTastieraMouse.Checked And Not Modulo.CheckBoxNessunFeedback.Checked)
        Assert.Equal(4, Modulo.HScrollBarScansione.Value)
    End Sub
End Class
