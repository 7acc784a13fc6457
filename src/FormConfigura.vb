''' <summary>
''' Lets the user view and change the program's settings: feedback pictures and sounds, input and
''' scanning mode, colors, letter case and cursor use. Load calls ImpostaControlli, which copies
''' My.Settings into the controls, and each event handler writes its change straight back into
''' My.Settings. The picture and sound scrollbars are bounded by counting numbered si/no file pairs
''' on disk, so the files present decide how many choices exist. Reset and the no-feedback checkbox
''' rerun ImpostaControlli, and the exit menu item saves the settings and returns to FormMenu.
''' </summary>
Friend Class FormConfigura

    ''' <summary>
    ''' Save writes the changes that the handlers have been storing in My.Settings. FormMenu is
    ''' shown before this form closes.
    ''' </summary>
    Private Sub EsciToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        My.Settings.Save()
        FormMenu.Show()
        Close()
    End Sub

    ''' <summary>
    ''' Runs however the form closes, so both Image properties must hold a picture by then;
    ''' ImpostaImmagineRinforzo sets them at Load, from files or from ImageList1.
    ''' </summary>
    Private Sub FormConfigura_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Releases the reinforcement pictures and the files they hold open.
        ImgSi.Image.Dispose()
        ImgNo.Image.Dispose()
    End Sub

    Private Sub FormConfigura_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ImpostaControlli()
    End Sub

    ''' <summary>
    ''' Called at Load, after a reset and after the no-feedback checkbox changes, so every step must
    ''' give the same result when repeated. Setting Checked properties here fires the matching
    ''' CheckedChanged handlers, which write the same values back into My.Settings.
    ''' </summary>
    Private Sub ImpostaControlli()
        ImpostaCaselleTesto()
        TabPage4.BackColor = My.Settings.ColoreSfondo
        ' The checkbox sits on TabPage4, so its text color comes from ColoreContrasto applied to
        ' the page background.
        CheckBoxMaiuscoloMinuscolo.ForeColor = ColoreContrasto(My.Settings.ColoreSfondo)

        CheckBoxMaiuscoloMinuscolo.Checked = My.Settings.Maiuscolo
        CheckBoxSuoniAttivi.Checked = My.Settings.SuoniRinforzo
        ' These sound controls are set again below, once DisabilitaFeedback is known; those later
        ' lines decide the final visibility.
        HScrollBarSuoni.Visible = My.Settings.SuoniRinforzo
        ButtonSuonoSi.Visible = My.Settings.SuoniRinforzo
        ButtonSuonoNo.Visible = My.Settings.SuoniRinforzo

        ImpostaImmagineRinforzo()
        ImpostaSuoniRinforzo()

        ImpostaPaginaInput()

        ' If this changes Checked, the handler calls ImpostaControlli again. In that nested call
        ' Checked already matches the setting, so no second event fires and the nesting stops
        ' after one level.
        CheckBoxNessunFeedback.Checked = My.Settings.DisabilitaFeedback
        CheckBoxSuoniAttivi.Visible = Not My.Settings.DisabilitaFeedback
        ' The sound controls appear only when sounds are on and feedback is not disabled, e.g.
        ' SuoniRinforzo True with DisabilitaFeedback True hides them.
        HScrollBarSuoni.Visible = My.Settings.SuoniRinforzo And Not My.Settings.DisabilitaFeedback
        ButtonSuonoNo.Visible = My.Settings.SuoniRinforzo And Not My.Settings.DisabilitaFeedback
        ButtonSuonoSi.Visible = My.Settings.SuoniRinforzo And Not My.Settings.DisabilitaFeedback
        ImgNo.Visible = Not My.Settings.DisabilitaFeedback
        ImgSi.Visible = Not My.Settings.DisabilitaFeedback
        HScrollBarImmaginiRinforzo.Visible = Not My.Settings.DisabilitaFeedback

        ' ImpostaControlli runs more than once per form, so the ending is checked first to keep
        ' the extra text from being appended twice.
        If Not CheckBoxIcone.Text.EndsWith("il cursore") Then
            CheckBoxIcone.Text += " al programma di modificare" & vbNewLine & "temporaneamente il cursore"
        End If
        CheckBoxIcone.Checked = My.Settings.UtilizzaCursoriProgramma
    End Sub

    ''' <summary>
    ''' Setting a radio button's Checked runs its CheckedChanged handler, which sets the
    ''' scan-control visibility for that mode. A ModalitaInput outside 0 to 3 leaves the radio
    ''' buttons as they are.
    ''' </summary>
    Private Sub ImpostaPaginaInput()
        HScrollBarScansione.Value = My.Settings.VelocitaScansione

        Select Case My.Settings.ModalitaInput
            Case 0
                RadioButtonTastieraMouse.Checked = True
            Case 1
                RadioButtonScansioneManuale.Checked = True
            Case 2
                RadioButtonScansioneAutomatica.Checked = True
            Case 3
                RadioButtonTastiera.Checked = True

        End Select

        ButtonColoreScansione.BackColor = My.Settings.ColoreScansione
        ' Each scrollbar step is 250 ms, e.g. VelocitaScansione 4 shows "Tempo scansione 1000 ms".
        LabelScansione.Text = "Tempo scansione " & (My.Settings.VelocitaScansione * 250).ToString() & " ms"

        ' The click option applies only to mode 0, keyboard and mouse.
        CheckBoxClick.Visible = RadioButtonTastieraMouse.Checked
        CheckBoxClick.Checked = My.Settings.UtilizzaClic
    End Sub

    ''' <summary>
    ''' Loads the pictures for the stored number, or the ImageList1 defaults if either file of the
    ''' pair is missing. It then sizes the scrollbar to the number of consecutive picture pairs
    ''' found.
    ''' </summary>
    Private Sub ImpostaImmagineRinforzo()
        Dim NomeFileSi As String
        Dim NomeFileNo As String
        NomeFileSi = NomeCartellaPredefinitaImmaginiRinforzo & "si" & My.Settings.ImmagineRinforzo.ToString & ".gif"
        NomeFileNo = NomeCartellaPredefinitaImmaginiRinforzo & "no" & My.Settings.ImmagineRinforzo.ToString & ".gif"


        If System.IO.File.Exists(NomeFileSi) And System.IO.File.Exists(NomeFileNo) Then
            'impostiamo le immagini al valore attuale
            ImgSi.Image = New System.Drawing.Bitmap(NomeFileSi)
            ImgNo.Image = New System.Drawing.Bitmap(NomeFileNo)
        Else
            ' passiamo alle immagini di default
            My.Settings.ImmagineRinforzo = 0
            ImgSi.Image = ImageList1.Images.Item(0)
            ImgNo.Image = ImageList1.Images.Item(1)

        End If

        'impostazione valore minimo e massimo delle barre
        Dim ValoreMassimoBarra As Integer
        ValoreMassimoBarra = 0
        ' Counting stops at the first gap, e.g. with si1/no1, si2/no2 and si3/no3 present but
        ' si4.gif absent, Maximum becomes 3, and any pairs after a gap are never offered.
        For i As Integer = 1 To 100
            NomeFileSi = NomeCartellaPredefinitaImmaginiRinforzo & "si" & i.ToString & ".gif"
            NomeFileNo = NomeCartellaPredefinitaImmaginiRinforzo & "no" & i.ToString & ".gif"
            If System.IO.File.Exists(NomeFileSi) And System.IO.File.Exists(NomeFileNo) Then
                'imposto il valore massimo per l'immagine successiva
                ValoreMassimoBarra = i
            Else
                Exit For
            End If
        Next

        ' valore massimo barra
        HScrollBarImmaginiRinforzo.Maximum = ValoreMassimoBarra

        ' valore posizione barra
        Try
            HScrollBarImmaginiRinforzo.Value = My.Settings.ImmagineRinforzo
        Catch ex As Exception
            HScrollBarImmaginiRinforzo.Value = 1
        End Try


        ' valore minimo barra
        HScrollBarImmaginiRinforzo.Minimum = 1
    End Sub

    ''' <summary>
    ''' Works like ImpostaImmagineRinforzo but only repairs the stored number and sizes
    ''' HScrollBarSuoni. No sound is loaded here.
    ''' </summary>
    Private Sub ImpostaSuoniRinforzo()
        Dim NomeFileSi As String
        Dim NomeFileNo As String
        NomeFileSi = NomeCartellaSuoni & "si" & My.Settings.SuoniRinforzoNumero.ToString & ".wav"
        NomeFileNo = NomeCartellaSuoni & "no" & My.Settings.SuoniRinforzoNumero.ToString & ".wav"

        If System.IO.File.Exists(NomeFileSi) And System.IO.File.Exists(NomeFileNo) Then

        Else
            ' passiamo ai suoni di default
            My.Settings.SuoniRinforzoNumero = 1

        End If

        'impostazione valore minimo e massimo delle barre
        Dim ValoreMassimoBarra As Integer
        ValoreMassimoBarra = 0
        For i As Integer = 1 To 100
            NomeFileSi = NomeCartellaSuoni & "si" & i.ToString & ".wav"
            NomeFileNo = NomeCartellaSuoni & "no" & i.ToString & ".wav"
            If System.IO.File.Exists(NomeFileSi) And System.IO.File.Exists(NomeFileNo) Then
                ValoreMassimoBarra = i
            Else
                Exit For
            End If
        Next

        ' valore massimo barra
        HScrollBarSuoni.Maximum = ValoreMassimoBarra

        ' valore posizione barra
        Try
            HScrollBarSuoni.Value = My.Settings.SuoniRinforzoNumero
        Catch ex As Exception
            ' Minimum is in range even when the folder holds no pair and Maximum is 0.
            HScrollBarSuoni.Value = HScrollBarSuoni.Minimum
        End Try


        ' valore minimo barra
        HScrollBarSuoni.Minimum = 1
    End Sub



    ''' <summary>
    ''' Both new bitmaps are created before the old images are disposed, so each PictureBox always
    ''' holds a live image. A position without a full pair changes neither the pictures nor the
    ''' setting.
    ''' </summary>
    Private Sub HScrollBarImmaginiRinforzo_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarImmaginiRinforzo.Scroll

        Dim NomeFileSi As String
        Dim NomeFileNo As String
        NomeFileSi = NomeCartellaPredefinitaImmaginiRinforzo & "si" & HScrollBarImmaginiRinforzo.Value.ToString & ".gif"
        NomeFileNo = NomeCartellaPredefinitaImmaginiRinforzo & "no" & HScrollBarImmaginiRinforzo.Value.ToString & ".gif"
        Dim ImmagineSi As System.Drawing.Bitmap
        Dim ImmagineNo As System.Drawing.Bitmap


        If System.IO.File.Exists(NomeFileSi) And System.IO.File.Exists(NomeFileNo) Then
            'impostiamo le immagini al valore attuale
            ImmagineSi = New System.Drawing.Bitmap(NomeFileSi)
            ImgSi.Image.Dispose()
            ImgSi.Image = ImmagineSi
            ImmagineNo = New System.Drawing.Bitmap(NomeFileNo)
            ImgNo.Image.Dispose()
            ImgNo.Image = ImmagineNo
            ' The setting changes only after both files have loaded, so it always names a pair
            ' that exists.
            My.Settings.ImmagineRinforzo = HScrollBarImmaginiRinforzo.Value

        End If
    End Sub

    ''' <summary>
    ''' This handler does not check DisabilitaFeedback, but ImpostaControlli hides this checkbox
    ''' while feedback is disabled.
    ''' </summary>
    Private Sub CheckBoxSuoniAttivi_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxSuoniAttivi.CheckedChanged
        My.Settings.SuoniRinforzo = CheckBoxSuoniAttivi.Checked
        HScrollBarSuoni.Visible = My.Settings.SuoniRinforzo
        ButtonSuonoSi.Visible = My.Settings.SuoniRinforzo
        ButtonSuonoNo.Visible = My.Settings.SuoniRinforzo
    End Sub
    ' modulo reimposta ////////////////////////////////////////////////////////////////////////////
    Private Sub ButtonReimposta_Click(sender As System.Object, e As System.EventArgs) Handles ButtonReimposta.Click
        ' Reset puts every setting back to its default in memory. ImpostaControlli then refreshes
        ' the controls, and the change stays in memory until Save runs.
        My.Settings.Reset()
        ImpostaControlli()
    End Sub
    ' modulo Input //////////////////////////////////////////////////////////////////////////////////
    Private Sub CheckBoxMaiuscoloMinuscolo_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxMaiuscoloMinuscolo.CheckedChanged
        My.Settings.Maiuscolo = CheckBoxMaiuscoloMinuscolo.Checked
        ImpostaCaselleTesto()
    End Sub


    ''' <summary>
    ''' Converts the preview labels' current text rather than setting new text, so repeated calls
    ''' cannot change the letters, only their case.
    ''' </summary>
    Private Sub ImpostaCaselleTesto()
        If My.Settings.Maiuscolo = True Then
            _LabelFontSelezionato_0.Text = _LabelFontSelezionato_0.Text.ToUpper
            _LabelFontSelezionato_1.Text = _LabelFontSelezionato_1.Text.ToUpper
            _LabelFontSelezionato_2.Text = _LabelFontSelezionato_2.Text.ToUpper

        Else
            _LabelFontSelezionato_0.Text = _LabelFontSelezionato_0.Text.ToLower
            _LabelFontSelezionato_1.Text = _LabelFontSelezionato_1.Text.ToLower
            _LabelFontSelezionato_2.Text = _LabelFontSelezionato_2.Text.ToLower
        End If

        _LabelFontSelezionato_0.BackColor = My.Settings.ColoreSfondoCasellaTesto
        _LabelFontSelezionato_1.BackColor = My.Settings.ColoreSfondoCasellaTesto
        _LabelFontSelezionato_2.BackColor = My.Settings.ColoreSfondoCasellaTesto

        _LabelFontSelezionato_0.ForeColor = My.Settings.ColoreTesto
        _LabelFontSelezionato_1.ForeColor = My.Settings.ColoreTesto
        _LabelFontSelezionato_2.ForeColor = My.Settings.ColoreTesto

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both on the button being cleared and on the one being checked; the If
    ''' ignores the clearing event so each mode writes its value once.
    ''' </summary>
    Private Sub RadioButtonTastieraMouse_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButtonTastieraMouse.CheckedChanged
        If RadioButtonTastieraMouse.Checked Then
            My.Settings.ModalitaInput = 0
            LabelScansione.Visible = False
            HScrollBarScansione.Visible = False
            ButtonColoreScansione.Visible = False
            CheckBoxClick.Visible = True
        End If

    End Sub

    Private Sub RadioButtonScansioneAutomatica_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButtonScansioneAutomatica.CheckedChanged
        If RadioButtonScansioneAutomatica.Checked Then
            ' Automatic scanning is the only mode that shows the scan-time label and scrollbar;
            ' both scanning modes and keyboard mode show the scan color button.
            My.Settings.ModalitaInput = 2
            LabelScansione.Visible = True
            HScrollBarScansione.Visible = True
            ButtonColoreScansione.Visible = True
            CheckBoxClick.Visible = False
        End If
    End Sub

    Private Sub RadioButtonScansioneManuale_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButtonScansioneManuale.CheckedChanged
        If RadioButtonScansioneManuale.Checked Then
            My.Settings.ModalitaInput = 1
            LabelScansione.Visible = False
            HScrollBarScansione.Visible = False
            ButtonColoreScansione.Visible = True
            CheckBoxClick.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' On Cancel the setting stays the same; the button is recolored anyway, so it always matches
    ''' the stored color.
    ''' </summary>
    Private Sub ButtonColoreScansione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonColoreScansione.Click
        Dim ColorDialog1 As New ColorDialog
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.Color = My.Settings.ColoreScansione
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.ColoreScansione = ColorDialog1.Color
        End If
        ButtonColoreScansione.BackColor = My.Settings.ColoreScansione
    End Sub

    Private Sub HScrollBarScansione_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarScansione.Scroll
        My.Settings.VelocitaScansione = HScrollBarScansione.Value
        ' Uses the same 250 ms per step as ImpostaPaginaInput, so both places must change
        ' together.
        LabelScansione.Text = "Tempo scansione " & (My.Settings.VelocitaScansione * 250).ToString() & " ms"
    End Sub

    ''' <summary>
    ''' A position whose si/no pair is incomplete leaves SuoniRinforzoNumero at its last complete
    ''' pair.
    ''' </summary>
    Private Sub HScrollBarSuoni_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarSuoni.Scroll

        Dim NomeFileSi As String
        Dim NomeFileNo As String
        NomeFileSi = NomeCartellaSuoni & "si" & HScrollBarSuoni.Value.ToString & ".wav"
        NomeFileNo = NomeCartellaSuoni & "no" & HScrollBarSuoni.Value.ToString & ".wav"

        If System.IO.File.Exists(NomeFileSi) And System.IO.File.Exists(NomeFileNo) Then
            My.Settings.SuoniRinforzoNumero = HScrollBarSuoni.Value
        End If
    End Sub

    Private Sub ButtonSuonoSi_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSuonoSi.Click
        SuonoSi()
    End Sub

    Private Sub ButtonSuonoNo_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSuonoNo.Click
        SuonoNo()
    End Sub

    Private Sub CommandSceltaColori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandSceltaColori.Click
        Dim ColorDialog1 As New ColorDialog
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.Color = My.Settings.ColoreSfondo
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.ColoreSfondo = ColorDialog1.Color
        End If
        ' Repeats the same two steps as ImpostaControlli, so the page and checkbox colors match
        ' after a reload.
        TabPage4.BackColor = My.Settings.ColoreSfondo
        CheckBoxMaiuscoloMinuscolo.ForeColor = ColoreContrasto(My.Settings.ColoreSfondo)
    End Sub

    Private Sub CommandSceltaColoreFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandSceltaColoreFont.Click
        Dim ColorDialog1 As New ColorDialog
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.Color = My.Settings.ColoreTesto
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.ColoreTesto = ColorDialog1.Color
        End If
        ' ImpostaCaselleTesto redraws the three preview labels with the new text color.
        ImpostaCaselleTesto()
    End Sub

    Private Sub CommandSceltaSfondoTesto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandSceltaSfondoTesto.Click
        Dim ColorDialog1 As New ColorDialog
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.Color = My.Settings.ColoreSfondoCasellaTesto
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.ColoreSfondoCasellaTesto = ColorDialog1.Color
        End If
        ' ImpostaCaselleTesto redraws the three preview labels with the new background color.
        ImpostaCaselleTesto()
    End Sub

    Private Sub CheckBoxClick_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxClick.CheckedChanged
        My.Settings.UtilizzaClic = CheckBoxClick.Checked
    End Sub

    Private Sub CheckBoxNessunFeedback_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxNessunFeedback.CheckedChanged
        My.Settings.DisabilitaFeedback = CheckBoxNessunFeedback.Checked
        ImpostaControlli()

    End Sub

    Private Sub TabPage1_Click(sender As Object, e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub CheckBoxIcone_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxIcone.CheckedChanged
        My.Settings.UtilizzaCursoriProgramma = CheckBoxIcone.Checked
    End Sub

    Private Sub RadioButtonTastiera_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonTastiera.CheckedChanged
        If RadioButtonTastiera.Checked Then
            My.Settings.ModalitaInput = 3
            LabelScansione.Visible = False
            HScrollBarScansione.Visible = False
            ButtonColoreScansione.Visible = True
            CheckBoxClick.Visible = False
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As System.EventArgs) Handles Button8.Click
        ' The PDF path is built from the program's install folder, so the helpikeys folder must
        ' sit next to the executable. Process.Start opens the file through its shell file
        ' association.
        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\helpikeys\frecce_invio_A3.pdf")
    End Sub

    Private Sub Button9_Click(sender As Object, e As System.EventArgs) Handles Button9.Click
        ' Same folder as the previous button; only the file name differs.
        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\helpikeys\frecce_invio_A4.pdf")
    End Sub
End Class
