' Runs a month-ordering exercise: twelve month names, rotated by a random offset, are dealt as a
' pile of movable labels in the middle of the form. The user puts each one into its matching
' target slot, either by clicking the slot (click mode) or by dragging the label onto the slot's
' panel. GeneraEsercizio builds a round by rotating the names and picking one pre-filled slot,
' then calls RiempiEtichette, which uses Mescola to set the stacking order. Click and drop
' handlers check each placement against the Tag of the target slot and report through
' RispostaEsatta or RispostaErrata, which update the score and show Avanti once all twelve slots
' are filled. ImpostaEtichette must run before any round, because every other method reaches the
' controls through its three arrays.
Option Explicit On

Friend Class FormMesi3

    ''' <summary>
    ''' Running counts of right and wrong answers shown in the score labels; they carry over from
    ''' round to round and are cleared only by mnuAzzera.
    ''' </summary>
    Private Esatti As Integer = 0
    Private Errati As Integer = 0
    ''' <summary>
    ''' Target slots: the Tag of slot i holds the month it expects, set in RiempiEtichette; in click
    ''' mode these labels are also the click targets.
    ''' </summary>
    Private EtichetteFerme(11) As Label
    ''' <summary>
    ''' Movable labels dealt as a pile; label i carries the same month as the Tag of target slot i.
    ''' </summary>
    Private EtichetteMobili(11) As Label
    ''' <summary>
    ''' Panels behind the target slots that receive drops; Panel(k+1) pairs with slot k.
    ''' </summary>
    Private PanelPosto(11) As Panel
    ''' <summary>
    ''' Y position of each movable label; Mescola also treats a value above zero here as the mark
    ''' that a label already has its place in the stacking order.
    ''' </summary>
    Private CoordinataY(11) As Integer
    Private CoordinataX As Integer
    ''' <summary>
    ''' Filled slots in the current round; starts at 1 because the pre-filled slot counts, so 11
    ''' correct answers bring it to 12.
    ''' </summary>
    Private QuanteFatte As Integer = 0
    Private NumeroPassaggio As Integer = 0
    ''' <summary>
    ''' Position in NumeroPerClic of the label that click mode expects next.
    ''' </summary>
    Private EtichettaDaInserire As Integer = 0
    Private MesiDisordinati(11) As String
    Private MesiOrdinati(11) As String
    ''' <summary>
    ''' Month names for the current round after rotation; index i feeds movable label i and the Tag
    ''' of slot i.
    ''' </summary>
    Private NomeMesiTMP(11) As String
    ''' <summary>
    ''' Index of the slot shown already filled when a round starts, in the range 1 to 11.
    ''' </summary>
    Private PostoFisso As Integer = 0
    ''' <summary>
    ''' Stacking order of the movable labels: entry 0 is the label on top of the pile and entry 11
    ''' the one at the bottom.
    ''' </summary>
    Private NumeroPerClic(11) As Integer
    ''' <summary>
    ''' Movable label being dragged, set in ImpostaTrascinamento and read by the panel drop
    ''' handlers.
    ''' </summary>
    Private Source As Control


    ''' <summary>
    ''' Maps the designer controls into the three arrays by index (Label1_k, Label2_k, Panel k+1)
    ''' and applies the colour settings; the rest of the form only reaches the controls through
    ''' these arrays, so this must run before GeneraEsercizio.
    ''' </summary>
    Private Sub ImpostaEtichette()
        EtichetteFerme(0) = _Label1_0
        EtichetteMobili(0) = _Label2_0
        PanelPosto(0) = Panel1
        EtichetteFerme(1) = _Label1_1
        EtichetteMobili(1) = _Label2_1
        PanelPosto(1) = Panel2
        EtichetteFerme(2) = _Label1_2
        EtichetteMobili(2) = _Label2_2
        PanelPosto(2) = Panel3
        EtichetteFerme(3) = _Label1_3
        EtichetteMobili(3) = _Label2_3
        PanelPosto(3) = Panel4
        EtichetteFerme(4) = _Label1_4
        EtichetteMobili(4) = _Label2_4
        PanelPosto(4) = Panel5
        EtichetteFerme(5) = _Label1_5
        EtichetteMobili(5) = _Label2_5
        PanelPosto(5) = Panel6
        EtichetteFerme(6) = _Label1_6
        EtichetteMobili(6) = _Label2_6
        PanelPosto(6) = Panel7
        EtichetteFerme(7) = _Label1_7
        EtichetteMobili(7) = _Label2_7
        PanelPosto(7) = Panel8
        EtichetteFerme(8) = _Label1_8
        EtichetteMobili(8) = _Label2_8
        PanelPosto(8) = Panel9
        EtichetteFerme(9) = _Label1_9
        EtichetteMobili(9) = _Label2_9
        PanelPosto(9) = Panel10
        EtichetteFerme(10) = _Label1_10
        EtichetteMobili(10) = _Label2_10
        PanelPosto(10) = Panel11
        EtichetteFerme(11) = _Label1_11
        EtichetteMobili(11) = _Label2_11
        PanelPosto(11) = Panel12

        Dim i As Integer
        For i = 0 To EtichetteFerme.Length - 1
            EtichetteFerme(i).BackColor = My.Settings.ColoreSfondoCasellaTesto
            EtichetteMobili(i).BackColor = My.Settings.ColoreSfondoCasellaTesto
            EtichetteFerme(i).ForeColor = My.Settings.ColoreTesto
            EtichetteMobili(i).ForeColor = My.Settings.ColoreTesto
            PanelPosto(i).BackColor = My.Settings.ColoreSfondoCasellaTesto
        Next
    End Sub

    ''' <summary>
    ''' Shows the menu form before closing this one.
    ''' </summary>
    Private Sub mnuEsci_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEsci.Click
        FormMenu.Show()
        Me.Close()
    End Sub

    Private Sub Form_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Releases the reinforcement pictures and the files they hold open.
        ImgSi.Image.Dispose()
        ImgNo.Image.Dispose()
    End Sub

    ''' <summary>
    ''' Order matters here: the month names are read and upper-cased before GeneraEsercizio copies
    ''' them, and ImpostaEtichette fills the arrays that GeneraEsercizio and RiempiEtichette index.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ModuloBase.ImpostaForm(Me)

        ' Seeds Rnd so each run gives a different rotation, pre-filled slot and stacking order.
        Randomize()

        EtichettaEsatti.ForeColor = ColoreContrasto(My.Settings.ColoreSfondo)
        EtichettaErrati.ForeColor = ColoreContrasto(My.Settings.ColoreSfondo)

        NessunaFaccia()
        LeggiMesi()
        ' Names are upper-cased once here, so every later round inherits the setting.
        If My.Settings.Maiuscolo Then
            Dim x As Integer
            For x = 0 To 11
                NomeMesi(x) = NomeMesi(x).ToUpper()
            Next
        End If
        ImpostaImmaginiRinforzo()

        ' With feedback disabled, the score and its reset are hidden, while Avanti and Ricomincia
        ' stay visible so the user can move on without any checking.
        mnuAzzera.Visible = Not My.Settings.DisabilitaFeedback
        BottoneAvanti.Visible = My.Settings.DisabilitaFeedback
        BottoneRicomincia.Visible = My.Settings.DisabilitaFeedback
        EtichettaErrati.Visible = Not My.Settings.DisabilitaFeedback
        EtichettaEsatti.Visible = Not My.Settings.DisabilitaFeedback

        ImpostaEtichette()
        GeneraEsercizio()

        ' FormSfondo is shown as a separate background form in the page colour, while this form
        ' takes the text-box colour.
        FormSfondo.Show()
        FormSfondo.BackColor = My.Settings.ColoreSfondo
        Me.BackColor = My.Settings.ColoreSfondoCasellaTesto
    End Sub

    ''' <summary>
    ''' Loads the pair of feedback pictures chosen by the ImmagineRinforzo setting; a setting of 3,
    ''' for example, gives si3.gif and no3.gif in the default folder. If either file is missing, the
    ''' setting is reset to 0 and the two ImageList pictures are used instead.
    ''' </summary>
    Private Sub ImpostaImmaginiRinforzo()
        Dim nomefileSi As String
        Dim nomefileNo As String
        nomefileSi = NomeCartellaPredefinitaImmaginiRinforzo + "si" + My.Settings.ImmagineRinforzo.ToString + ".gif"
        nomefileNo = NomeCartellaPredefinitaImmaginiRinforzo + "no" + My.Settings.ImmagineRinforzo.ToString + ".gif"

        If System.IO.File.Exists(nomefileSi) And System.IO.File.Exists(nomefileNo) Then
            ImgSi.Image = New Bitmap(nomefileSi)
            ImgNo.Image = New Bitmap(nomefileNo)
        Else
            My.Settings.ImmagineRinforzo = 0
            ImgSi.Image = ImageList1.Images(0)
            ImgNo.Image = ImageList1.Images(1)
        End If
    End Sub

    ''' <summary>
    ''' Clears the score only; the round in progress, including QuanteFatte, is left as it is.
    ''' </summary>
    Private Sub mnuAzzera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAzzera.Click
        Esatti = 0
        Errati = 0
        EtichettaEsatti.Text = "Esatti " & Esatti.ToString
        EtichettaErrati.Text = "Errati " & Errati.ToString
        NessunaFaccia()
    End Sub


    Private Sub NessunaFaccia()
        ImgSi.Visible = False
        ImgNo.Visible = False
    End Sub

    ''' <summary>
    ''' Starts a new round. The rotation start is 1 to 10 and is bumped before each store, wrapping
    ''' past 11 to 0, so month i lands in slot (start + 1 + i) mod 12; a start of 3 puts month 0 in
    ''' slot 4, month 7 in slot 11 and month 8 in slot 0.
    ''' </summary>
    Private Sub GeneraEsercizio()
        EtichettaDaInserire = 0
        QuanteFatte = 1
        ' In feedback mode Avanti stays hidden until RispostaEsatta shows it at the end of the
        ' round; with feedback disabled it remains visible.
        If Not My.Settings.DisabilitaFeedback Then BottoneAvanti.Visible = False
        Dim NumeroCasoTmp As Integer = Int(Rnd() * 10) + 1
        Dim i As Integer
        For i = 0 To EtichetteFerme.Length - 1
            NumeroCasoTmp += 1
            If NumeroCasoTmp > 11 Then NumeroCasoTmp = 0
            NomeMesiTMP(NumeroCasoTmp) = NomeMesi(i)
        Next i

        ' Int(Rnd() * 11) + 1 gives 1 to 11, so slot 0 is never the pre-filled one.
        PostoFisso = Int(Rnd() * 11) + 1
        RiempiEtichette()
        ' If the label on top of the pile belongs to the pre-filled slot, click mode starts from
        ' the next entry, because that label is hidden and already placed.
        If NumeroPerClic(EtichettaDaInserire) = PostoFisso Then EtichettaDaInserire += 1

        NumeroPassaggio = 0
    End Sub


    ''' <summary>
    ''' Deals the round: every movable label gets its month and is shown, and each slot is emptied
    ''' and tagged with the month it expects; slots are visible from the start only in click mode.
    ''' Mescola then sets the stacking order, all labels move to one pile position, and the
    ''' pre-filled slot shows its month while its movable label is hidden.
    ''' </summary>
    Private Sub RiempiEtichette()
        For i As Integer = 0 To EtichetteFerme.Length - 1
            EtichetteMobili(i).Visible = True
            EtichetteFerme(i).Text = ""
            If My.Settings.UtilizzaClic Then
                EtichetteFerme(i).Visible = True
            Else
                EtichetteFerme(i).Visible = False
            End If
            EtichetteMobili(i).Text = NomeMesiTMP(i)
            EtichetteFerme(i).Tag = NomeMesiTMP(i)
        Next

        Mescola()

        ' Every label gets the same position, so they form a single pile whose top label was set
        ' by Mescola.
        For i As Integer = 0 To EtichetteFerme.Length - 1
            EtichetteMobili(i).Top = CoordinataY(i)
            EtichetteMobili(i).Left = CoordinataX
        Next
        EtichetteFerme(PostoFisso).Text = EtichetteMobili(PostoFisso).Text
        EtichetteFerme(PostoFisso).Visible = True
        EtichetteMobili(PostoFisso).Visible = False
    End Sub

    ''' <summary>
    ''' Draws a random stacking order by rejection: it keeps drawing indices until it finds one
    ''' whose Y is still 0, then stores it in NumeroPerClic from the back. The first label picked
    ''' becomes entry 11 and the last becomes entry 0; BringToFront in pick order leaves the last
    ''' pick on top, which is why entry 0 is the top of the pile.
    ''' </summary>
    Private Sub Mescola()
        Dim i As Integer
        Dim QualeVado As Integer = 0

        For i = 0 To EtichetteFerme.Length - 1
            CoordinataY(i) = 0
        Next

        For i = 0 To EtichetteFerme.Length - 1
            QualeVado = Int(Rnd() * EtichetteFerme.Length)
            Do Until CoordinataY(QualeVado) <= 0
                QualeVado = Int(Rnd() * EtichetteFerme.Length)
            Loop
            NumeroPerClic(11 - i) = QualeVado
            ' A positive Y marks the label as taken, so this depends on the form being taller than
            ' a label.
            CoordinataY(QualeVado) = (Me.Height - EtichetteMobili(0).Height) / 2
            CoordinataX = Me.Width / 2 - EtichetteMobili(0).Width
            MesiDisordinati(i) = EtichetteMobili(QualeVado).Text
            MesiOrdinati(QualeVado) = EtichetteMobili(QualeVado).Text
            EtichetteMobili(QualeVado).BringToFront()
        Next
    End Sub

    ''' <summary>
    ''' Counts one more filled slot and one correct answer; once all twelve slots are filled it
    ''' shows Avanti, which also makes Cliccato ignore further clicks.
    ''' </summary>
    Public Sub RispostaEsatta()
        QuanteFatte += 1
        Esatti += 1
        EtichettaEsatti.Text = "Esatti " & Esatti

        If QuanteFatte = EtichetteFerme.Length Then BottoneAvanti.Visible = True
        ImgSi.Visible = True
        ImgNo.Visible = False
        SuonoSi()
    End Sub

    ''' <summary>
    ''' Records a wrong answer; nothing is placed, so the label stays in the pile for another try.
    ''' </summary>
    Public Sub RispostaErrata()
        Errati += 1
        EtichettaErrati.Text = "Errati " & Errati
        ImgSi.Visible = False
        ImgNo.Visible = True
        SuonoNo()
    End Sub

    ''' <summary>
    ''' Deals a fresh round with a new rotation, pre-filled slot and order.
    ''' </summary>
    Private Sub BottoneAvanti_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BottoneAvanti.Click
        GeneraEsercizio()
    End Sub

    ''' <summary>
    ''' Click-mode handler for slot Numero. The expected label is
    ''' NumeroPerClic(EtichettaDaInserire), the top of what is left of the pile, and the click is
    ''' right when that label's month equals the slot's Tag. It acts only in input mode 0, with
    ''' click mode on, and while Avanti is hidden; with feedback disabled Avanti stays visible, so
    ''' clicks are ignored in that mode.
    ''' </summary>
    Private Sub Cliccato(ByVal Numero As Integer)

        If My.Settings.ModalitaInput <> 0 Then Exit Sub
        If Not My.Settings.UtilizzaClic Then Exit Sub
        If BottoneAvanti.Visible Then Exit Sub

        If Me.EtichetteMobili(Me.NumeroPerClic(Me.EtichettaDaInserire)).Text = Me.EtichetteFerme(Numero).Tag Then
            Me.EtichetteMobili(Me.NumeroPerClic(Me.EtichettaDaInserire)).Visible = False
            Me.EtichetteFerme(Numero).Text = Me.EtichetteMobili(Me.NumeroPerClic(Me.EtichettaDaInserire)).Text
            ' Because the month matched the Tag, this index names the same slot as Numero.
            Me.EtichetteFerme(Me.NumeroPerClic(Me.EtichettaDaInserire)).Visible = True
            Me.RispostaEsatta()
            ' Lets the form repaint the placed month and the feedback picture before the next
            ' label is chosen.
            System.Windows.Forms.Application.DoEvents()
            ' The index advances only while the round is open, which keeps it inside
            ' NumeroPerClic; after the last answer Avanti is visible and the index stays put. A
            ' second step skips the pre-filled slot's label: if entry 6 is the fixed slot, a
            ' correct answer at entry 5 moves straight to 7.
            If Not Me.BottoneAvanti.Visible Then
                Me.EtichettaDaInserire = Me.EtichettaDaInserire + 1
                If Me.NumeroPerClic(Me.EtichettaDaInserire) = Me.PostoFisso Then
                    Me.EtichettaDaInserire = Me.EtichettaDaInserire + 1
                End If
            End If
        Else
            Me.RispostaErrata()
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag in drag mode: builds a custom cursor from the label's text and the colour
    ''' settings with gCursorLib, records the label in Source, then begins a copy drag carrying the
    ''' text. It acts only in input mode 0 with click mode off.
    ''' </summary>
    Private Sub ImpostaTrascinamento(ByRef QualeLabel As Label)
        If My.Settings.ModalitaInput <> 0 Then Exit Sub
        If My.Settings.UtilizzaClic Then Exit Sub

        With GCursorLabel
            .gText = QualeLabel.Text
            .gTextAutoFit = gCursorLib.gCursor.eTextAutoFit.gtSizeAdjust
            .gHotSpot = ContentAlignment.MiddleCenter
            .gTextAlignment = ContentAlignment.MiddleCenter
            .gTTransp = 0
            .gTBTransp = 50
            .gTextColor = My.Settings.ColoreTesto
            .gTextShadowColor = Color.Gray
            .gTextShadower.Font = .gFont
            .gTextShadower.OffsetXY(2.5)
            .gTextShadower.Blur = 1.5
            .gTextShadower.ShadowTransp = 128
            .gTextBoxColor = My.Settings.ColoreSfondoCasellaTesto
            .gTextBorderColor = My.Settings.ColoreScansione
            .gShowTextBox = True
            .gBlackBitBack = True
            .gBoxShadow = True
            .gTextShadow = True
            .gTextFade = gCursorLib.gCursor.eTextFade.gfNone
            .gFont = Me._Label1_0.Font
            .MakeCursor(True)
        End With

        ' The drop handlers run while DoDragDrop is still in progress and read Source, so it has
        ' to be set first.
        Me.Source = QualeLabel
        QualeLabel.DoDragDrop(QualeLabel.Text, DragDropEffects.Copy)
    End Sub

    Private Sub _Label2_0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _Label2_0.MouseDown, _Label2_1.MouseDown, _Label2_10.MouseDown, _Label2_11.MouseDown, _Label2_2.MouseDown, _Label2_3.MouseDown, _Label2_4.MouseDown, _Label2_5.MouseDown, _Label2_6.MouseDown, _Label2_7.MouseDown, _Label2_8.MouseDown, _Label2_9.MouseDown
        ImpostaTrascinamento(DirectCast(sender, Label))
    End Sub

    ''' <summary>
    ''' Replaces the default drag cursor with the gCursor one, using the custom effect while a copy
    ''' is allowed and no effect otherwise.
    ''' </summary>
    Private Sub _Label2_0_GiveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs) Handles _Label2_0.GiveFeedback, _Label2_1.GiveFeedback, _Label2_10.GiveFeedback, _Label2_11.GiveFeedback, _Label2_2.GiveFeedback, _Label2_3.GiveFeedback, _Label2_4.GiveFeedback, _Label2_5.GiveFeedback, _Label2_6.GiveFeedback, _Label2_7.GiveFeedback, _Label2_8.GiveFeedback, _Label2_9.GiveFeedback
        ' Use custom cursors to support a drop.
        e.UseDefaultCursors = False

        If (e.Effect And DragDropEffects.Copy) = DragDropEffects.Copy Then
            GCursorLabel.gEffect = gCursorLib.gCursor.eEffect.geCustom
        Else
            GCursorLabel.gEffect = gCursorLib.gCursor.eEffect.geNone
        End If
        Windows.Forms.Cursor.Current = GCursorLabel.gCursor
    End Sub


    ''' <summary>
    ''' Every panel accepts a copy wherever the pointer is, so the right-or-wrong check happens only
    ''' on drop.
    ''' </summary>
    Private Sub Panel1_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel1.DragOver, Panel10.DragOver, Panel11.DragOver, Panel12.DragOver, Panel2.DragOver, Panel3.DragOver, Panel4.DragOver, Panel5.DragOver, Panel6.DragOver, Panel7.DragOver, Panel8.DragOver, Panel9.DragOver
        e.Effect = DragDropEffects.Copy
    End Sub

    ''' <summary>
    ''' Drop on the panel of slot 0. With feedback disabled the month is placed without any check;
    ''' otherwise it is placed only if the dragged label's text equals the slot's Tag, and a wrong
    ''' drop leaves the label in the pile. Panels 2 to 12 repeat this for slots 1 to 11.
    ''' </summary>
    Private Sub Panel1_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel1.DragDrop
        If My.Settings.DisabilitaFeedback Then
            ' The drag data is the dragged label's own text, set in ImpostaTrascinamento.
            _Label1_0.Text = (e.Data.GetData(DataFormats.Text)).ToString
            _Label1_0.Visible = True
            Me.Source.Visible = False
        Else
            ' With distinct month names, only the pre-filled slot's own hidden label matches its
            ' Tag, so any drop on that slot counts as wrong.
            If Me.Source.Text = _Label1_0.Tag Then
                _Label1_0.Text = (e.Data.GetData(DataFormats.Text)).ToString
                _Label1_0.Visible = True
                Me.Source.Visible = False
                RispostaEsatta()
            Else
                RispostaErrata()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check for slot 1.
    ''' </summary>
    Private Sub Panel2_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel2.DragDrop
        If My.Settings.DisabilitaFeedback Then
            _Label1_1.Text = (e.Data.GetData(DataFormats.Text)).ToString
            _Label1_1.Visible = True
            Me.Source.Visible = False
        Else
            If Me.Source.Text = _Label1_1.Tag Then
                _Label1_1.Text = (e.Data.GetData(DataFormats.Text)).ToString
                _Label1_1.Visible = True
                Me.Source.Visible = False
                RispostaEsatta()
            Else
                RispostaErrata()
            End If
        End If
    End Sub

    Private Sub Panel3_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel3.DragDrop
        If My.Settings.DisabilitaFeedback Then
            _Label1_2.Text = (e.Data.GetData(DataFormats.Text)).ToString
            _Label1_2.Visible = True
            Me.Source.Visible = False
        Else
            If Me.Source.Text = _Label1_2.Tag Then
                _Label1_2.Text = (e.Data.GetData(DataFormats.Text)).ToString
                _Label1_2.Visible = True
                Me.Source.Visible = False
                RispostaEsatta()
            Else
                RispostaErrata()
            End If
        End If
    End Sub

    Private Sub Panel4_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel4.DragDrop
        If My.Settings.DisabilitaFeedback Then
            _Label1_3.Text = (e.Data.GetData(DataFormats.Text)).ToString
            _Label1_3.Visible = True
            Me.Source.Visible = False
        Else
            If Me.Source.Text = _Label1_3.Tag Then
                _Label1_3.Text = (e.Data.GetData(DataFormats.Text)).ToString
                _Label1_3.Visible = True
                Me.Source.Visible = False
                RispostaEsatta()
            Else
                RispostaErrata()
            End If
        End If
    End Sub

    Private Sub Panel5_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel5.DragDrop
        If My.Settings.DisabilitaFeedback Then
            _Label1_4.Text = (e.Data.GetData(DataFormats.Text)).ToString
            _Label1_4.Visible = True
            Me.Source.Visible = False
        Else
            If Me.Source.Text = _Label1_4.Tag Then
                _Label1_4.Text = (e.Data.GetData(DataFormats.Text)).ToString
                _Label1_4.Visible = True
                Me.Source.Visible = False
                RispostaEsatta()
            Else
                RispostaErrata()
            End If
        End If
    End Sub

    Private Sub Panel6_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel6.DragDrop
        If My.Settings.DisabilitaFeedback Then
            _Label1_5.Text = (e.Data.GetData(DataFormats.Text)).ToString
            _Label1_5.Visible = True
            Me.Source.Visible = False
        Else
            If Me.Source.Text = _Label1_5.Tag Then
                _Label1_5.Text = (e.Data.GetData(DataFormats.Text)).ToString
                _Label1_5.Visible = True
                Me.Source.Visible = False
                RispostaEsatta()
            Else
                RispostaErrata()
            End If
        End If
    End Sub

    Private Sub Panel7_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel7.DragDrop
        If My.Settings.DisabilitaFeedback Then
            _Label1_6.Text = (e.Data.GetData(DataFormats.Text)).ToString
            _Label1_6.Visible = True
            Me.Source.Visible = False
        Else
            If Me.Source.Text = _Label1_6.Tag Then
                _Label1_6.Text = (e.Data.GetData(DataFormats.Text)).ToString
                _Label1_6.Visible = True
                Me.Source.Visible = False
                RispostaEsatta()
            Else
                RispostaErrata()
            End If
        End If
    End Sub

    Private Sub Panel8_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel8.DragDrop
        If My.Settings.DisabilitaFeedback Then
            _Label1_7.Text = (e.Data.GetData(DataFormats.Text)).ToString
            _Label1_7.Visible = True
            Me.Source.Visible = False
        Else
            If Me.Source.Text = _Label1_7.Tag Then
                _Label1_7.Text = (e.Data.GetData(DataFormats.Text)).ToString
                _Label1_7.Visible = True
                Me.Source.Visible = False
                RispostaEsatta()
            Else
                RispostaErrata()
            End If
        End If
    End Sub

    Private Sub Panel9_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel9.DragDrop
        If My.Settings.DisabilitaFeedback Then
            _Label1_8.Text = (e.Data.GetData(DataFormats.Text)).ToString
            _Label1_8.Visible = True
            Me.Source.Visible = False
        Else
            If Me.Source.Text = _Label1_8.Tag Then
                _Label1_8.Text = (e.Data.GetData(DataFormats.Text)).ToString
                _Label1_8.Visible = True
                Me.Source.Visible = False
                RispostaEsatta()
            Else
                RispostaErrata()
            End If
        End If
    End Sub

    Private Sub Panel10_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel10.DragDrop
        If My.Settings.DisabilitaFeedback Then
            _Label1_9.Text = (e.Data.GetData(DataFormats.Text)).ToString
            _Label1_9.Visible = True
            Me.Source.Visible = False
        Else
            If Me.Source.Text = _Label1_9.Tag Then
                _Label1_9.Text = (e.Data.GetData(DataFormats.Text)).ToString
                _Label1_9.Visible = True
                Me.Source.Visible = False
                RispostaEsatta()
            Else
                RispostaErrata()
            End If
        End If
    End Sub

    Private Sub Panel11_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel11.DragDrop
        If My.Settings.DisabilitaFeedback Then
            _Label1_10.Text = (e.Data.GetData(DataFormats.Text)).ToString
            _Label1_10.Visible = True
            Me.Source.Visible = False
        Else
            If Me.Source.Text = _Label1_10.Tag Then
                _Label1_10.Text = (e.Data.GetData(DataFormats.Text)).ToString
                _Label1_10.Visible = True
                Me.Source.Visible = False
                RispostaEsatta()
            Else
                RispostaErrata()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check for the last slot, 11.
    ''' </summary>
    Private Sub Panel12_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Panel12.DragDrop
        If My.Settings.DisabilitaFeedback Then
            _Label1_11.Text = (e.Data.GetData(DataFormats.Text)).ToString
            _Label1_11.Visible = True
            Me.Source.Visible = False
        Else
            If Me.Source.Text = _Label1_11.Tag Then
                _Label1_11.Text = (e.Data.GetData(DataFormats.Text)).ToString
                _Label1_11.Visible = True
                Me.Source.Visible = False
                RispostaEsatta()
            Else
                RispostaErrata()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Redeals the same rotation and pre-filled slot in a new stacking order; EtichettaDaInserire
    ''' and QuanteFatte are not reset here.
    ''' </summary>
    Private Sub BottoneRicomincia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BottoneRicomincia.Click
        Me.RiempiEtichette()
    End Sub

    ''' <summary>
    ''' Each slot label passes its own index to Cliccato.
    ''' </summary>
    Private Sub _Label1_0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Label1_0.Click
        Me.Cliccato(0)
    End Sub

    Private Sub _Label1_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Label1_1.Click
        Me.Cliccato(1)
    End Sub

    Private Sub _Label1_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Label1_2.Click
        Me.Cliccato(2)
    End Sub

    Private Sub _Label1_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Label1_3.Click
        Me.Cliccato(3)
    End Sub

    Private Sub _Label1_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Label1_4.Click
        Me.Cliccato(4)
    End Sub

    Private Sub _Label1_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Label1_5.Click
        Me.Cliccato(5)
    End Sub

    Private Sub _Label1_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Label1_6.Click
        Me.Cliccato(6)
    End Sub

    Private Sub _Label1_7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Label1_7.Click
        Me.Cliccato(7)
    End Sub

    Private Sub _Label1_8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Label1_8.Click
        Me.Cliccato(8)
    End Sub

    Private Sub _Label1_9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Label1_9.Click
        Me.Cliccato(9)
    End Sub

    Private Sub _Label1_10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Label1_10.Click
        Me.Cliccato(10)
    End Sub

    Private Sub _Label1_11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Label1_11.Click
        Me.Cliccato(11)
    End Sub
End Class
