Option Explicit On

''' <summary>
''' The exercise that the day and month forms share, built on FormMesi3's: the names go from a
''' shuffled pile to their places. Each form sets only its names (7 days or 12 months) and its
''' exercise, which gives the layout and the start: 1 the places in order in rows, nothing placed;
''' 2 the rows starting from a random name, which is placed from the start; 3 the places around a
''' circle turned by a random amount, one name placed, never in place 0.
''' </summary>
Friend Class FormEsercizio

    ''' <summary>
    ''' Running totals across rounds; only mnuAzzera sets them back to zero.
    ''' </summary>
    Private Esatti As Integer = 0
    Private Errati As Integer = 0
    Private ReadOnly Quanti As Integer
    Private ReadOnly Esercizio As Integer
    Private Nomi() As String
    ''' <summary>
    ''' The places, whose Tag holds the name that belongs there, and the labels of the pile.
    ''' </summary>
    Private Posti() As Label
    Private Mobili() As Label
    ''' <summary>
    ''' Indices of the pile labels from the top of the pile downwards, drawn by Mescola.
    ''' </summary>
    Private Pila() As Integer
    ''' <summary>
    ''' Place filled at the start, or -1 for none.
    ''' </summary>
    Private Fisso As Integer = -1
    Private QuanteFatte As Integer = 0
    ''' <summary>
    ''' Place highlighted in the keyboard and scanning modes.
    ''' </summary>
    Private Evidenziato As Integer = 0
    Private Source As Label

    Public Sub New(ByVal Quanti As Integer, ByVal Esercizio As Integer)
        InitializeComponent()
        Me.Quanti = Quanti
        Me.Esercizio = Esercizio
        ReDim Posti(Quanti - 1), Mobili(Quanti - 1), Pila(Quanti - 1)
        ' One row for the seven days, two rows of six for the months.
        Dim PerRiga As Integer = If(Quanti > 7, 6, Quanti)
        For i As Integer = 0 To Quanti - 1
            Posti(i) = New Label With {.AllowDrop = True, .Size = New Size(100, 60), .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Verdana", 9.75!, FontStyle.Bold)}
            Mobili(i) = New Label With {.Size = New Size(114, 37), .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Verdana", 12.0!, FontStyle.Bold)}
            If Esercizio = 3 Then
                ' Clockwise around the circle from just left of the top, as in FormMesi3.
                Dim Angolo As Double = (i - 0.5) * 2 * Math.PI / Quanti - Math.PI / 2
                Posti(i).Location = New Point(339 + CInt(230 * Math.Cos(Angolo)), 285 + CInt(230 * Math.Sin(Angolo)))
            Else
                Posti(i).Location = New Point(394 - PerRiga * 55 + (i Mod PerRiga) * 110, 60 + (i \ PerRiga) * 80)
            End If
            AddHandler Posti(i).Click, AddressOf Posto_Click
            AddHandler Posti(i).DragOver, AddressOf Posto_DragOver
            AddHandler Posti(i).DragDrop, AddressOf Posto_DragDrop
            AddHandler Mobili(i).MouseDown, AddressOf Mobile_MouseDown
            AddHandler Mobili(i).GiveFeedback, AddressOf Mobile_GiveFeedback
            Controls.Add(Posti(i))
            Controls.Add(Mobili(i))
        Next
    End Sub

    Private Sub mnuEsci_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEsci.Click
        FormMenu.Show()
        Me.Close()
    End Sub

    Private Sub Form_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Releases the reinforcement pictures and the files they hold open.
        ImgSi.Image.Dispose()
        ImgNo.Image.Dispose()
    End Sub

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ImpostaForm(Me)
        Randomize()

        EtichettaEsatti.ForeColor = ColoreContrasto(My.Settings.ColoreSfondo)
        EtichettaErrati.ForeColor = ColoreContrasto(My.Settings.ColoreSfondo)
        NessunaFaccia()
        If Quanti = 7 Then
            LeggiGiorni()
            Nomi = NomeGiorni.Clone()
        Else
            LeggiMesi()
            Nomi = NomeMesi.Clone()
        End If
        If My.Settings.Maiuscolo Then
            For x As Integer = 0 To Quanti - 1
                Nomi(x) = Nomi(x).ToUpper()
            Next
        End If
        ImpostaImmaginiRinforzo()

        mnuAzzera.Visible = Not My.Settings.DisabilitaFeedback
        BottoneAvanti.Visible = My.Settings.DisabilitaFeedback
        BottoneRicomincia.Visible = My.Settings.DisabilitaFeedback
        EtichettaErrati.Visible = Not My.Settings.DisabilitaFeedback
        EtichettaEsatti.Visible = Not My.Settings.DisabilitaFeedback

        For i As Integer = 0 To Quanti - 1
            Posti(i).BackColor = My.Settings.ColoreSfondoCasellaTesto
            Mobili(i).BackColor = My.Settings.ColoreSfondoCasellaTesto
            Posti(i).ForeColor = My.Settings.ColoreTesto
            Mobili(i).ForeColor = My.Settings.ColoreTesto
        Next
        If My.Settings.ModalitaInput <> 0 Then Evidenzia(0)
        ' VelocitaScansione is in steps of 250 ms.
        TimerScansione.Interval = My.Settings.VelocitaScansione * 250
        TimerScansione.Enabled = (My.Settings.ModalitaInput = 2)
        GeneraEsercizio()

        FormSfondo.Show()
        FormSfondo.BackColor = My.Settings.ColoreSfondo
        Me.BackColor = My.Settings.ColoreSfondo
    End Sub

    Private Sub ImpostaImmaginiRinforzo()
        Dim nomefileSi As String = NomeCartellaPredefinitaImmaginiRinforzo & "si" & My.Settings.ImmagineRinforzo & ".gif"
        Dim nomefileNo As String = NomeCartellaPredefinitaImmaginiRinforzo & "no" & My.Settings.ImmagineRinforzo & ".gif"
        ' As in FormMesi3: without both pictures of the pair, the two built-in ones.
        If System.IO.File.Exists(nomefileSi) And System.IO.File.Exists(nomefileNo) Then
            ImgSi.Image = New Bitmap(nomefileSi)
            ImgNo.Image = New Bitmap(nomefileNo)
        Else
            My.Settings.ImmagineRinforzo = 0
            ImgSi.Image = ImageList1.Images(0)
            ImgNo.Image = ImageList1.Images(1)
        End If
    End Sub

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

    Private Sub GeneraEsercizio()
        If Not My.Settings.DisabilitaFeedback Then BottoneAvanti.Visible = False
        ' Place i takes the name Spostamento further on, wrapping around. Exercise 3 turns the
        ' circle by 1 to Quanti - 2, as FormMesi3 does by 1 to 10 for the months.
        Dim Spostamento As Integer = 0
        Fisso = -1
        Select Case Esercizio
            Case 2
                Spostamento = Int(Rnd() * Quanti)
                Fisso = 0
            Case 3
                Spostamento = Int(Rnd() * (Quanti - 2)) + 1
                Fisso = Int(Rnd() * (Quanti - 1)) + 1
        End Select
        For i As Integer = 0 To Quanti - 1
            Posti(i).Tag = Nomi((i + Spostamento) Mod Quanti)
        Next
        QuanteFatte = If(Fisso >= 0, 1, 0)
        RiempiEtichette()
    End Sub

    ''' <summary>
    ''' Empties the places but the one filled at the start, and lays out the pile again.
    ''' </summary>
    Private Sub RiempiEtichette()
        For i As Integer = 0 To Quanti - 1
            Posti(i).Text = ""
            Mobili(i).Text = Posti(i).Tag
            Mobili(i).Visible = (i <> Fisso)
        Next
        If Fisso >= 0 Then Posti(Fisso).Text = Posti(Fisso).Tag
        Mescola()
    End Sub

    ''' <summary>
    ''' Draws a new order of the pile, Pila(0) on top, and lays the pile in the middle of the form.
    ''' </summary>
    Private Sub Mescola()
        For i As Integer = 0 To Quanti - 1
            Pila(i) = i
        Next
        For i As Integer = Quanti - 1 To 1 Step -1
            Dim j As Integer = Int(Rnd() * (i + 1))
            Dim Scambio As Integer = Pila(i)
            Pila(i) = Pila(j)
            Pila(j) = Scambio
        Next
        Dim Y As Integer = If(Esercizio = 3, (ClientSize.Height - Mobili(0).Height) \ 2, ClientSize.Height * 3 \ 5)
        For i As Integer = Quanti - 1 To 0 Step -1
            Mobili(Pila(i)).Location = New Point((ClientSize.Width - Mobili(0).Width) \ 2, Y)
            Mobili(Pila(i)).BringToFront()
        Next
    End Sub

    ''' <summary>
    ''' The label on top of the pile, or Nothing once the pile is empty.
    ''' </summary>
    Private Function InCima() As Label
        For Each i As Integer In Pila
            If Mobili(i).Visible Then Return Mobili(i)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Puts a pile label on a place. It is right where the place's Tag is its name; with feedback
    ''' off any place takes it and nothing is counted. A wrong label stays in the pile.
    ''' </summary>
    Private Sub Metti(ByVal Etichetta As Label, ByVal Posto As Integer)
        If My.Settings.DisabilitaFeedback OrElse Etichetta.Text = Posti(Posto).Tag Then
            Posti(Posto).Text = Etichetta.Text
            Etichetta.Visible = False
            If Not My.Settings.DisabilitaFeedback Then RispostaEsatta()
        Else
            RispostaErrata()
        End If
    End Sub

    Private Sub RispostaEsatta()
        QuanteFatte += 1
        Esatti += 1
        EtichettaEsatti.Text = "Esatti " & Esatti
        If QuanteFatte = Quanti Then BottoneAvanti.Visible = True
        ImgSi.Visible = True
        ImgNo.Visible = False
        SuonoSi()
    End Sub

    Private Sub RispostaErrata()
        Errati += 1
        EtichettaErrati.Text = "Errati " & Errati
        ImgSi.Visible = False
        ImgNo.Visible = True
        SuonoNo()
    End Sub

    Private Sub BottoneAvanti_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BottoneAvanti.Click
        GeneraEsercizio()
    End Sub

    Private Sub BottoneRicomincia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BottoneRicomincia.Click
        RiempiEtichette()
    End Sub

    ''' <summary>
    ''' With UtilizzaClic, a click on a place puts there the name on top of the pile.
    ''' </summary>
    Private Sub Posto_Click(ByVal sender As Object, ByVal e As EventArgs)
        If My.Settings.ModalitaInput <> 0 OrElse Not My.Settings.UtilizzaClic OrElse InCima() Is Nothing Then Exit Sub
        Metti(InCima(), Array.IndexOf(Posti, sender))
    End Sub

    ''' <summary>
    ''' Without UtilizzaClic, a pile label is dragged with a cursor that shows its name.
    ''' </summary>
    Private Sub Mobile_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If My.Settings.ModalitaInput <> 0 OrElse My.Settings.UtilizzaClic Then Exit Sub
        Source = DirectCast(sender, Label)
        With GCursorLabel
            .gText = Source.Text
            .gFont = Source.Font
            .gHotSpot = ContentAlignment.MiddleCenter
            .gTextColor = My.Settings.ColoreTesto
            .gTextShadowColor = Color.Gray
            .gTextShadower.OffsetXY(2.5)
            .gTextBoxColor = My.Settings.ColoreSfondoCasellaTesto
            .gTextBorderColor = My.Settings.ColoreScansione
            .gShowTextBox = True
            .gTextShadow = True
            .MakeCursor(True)
        End With
        Source.DoDragDrop(Source.Text, DragDropEffects.Copy)
    End Sub

    Private Sub Mobile_GiveFeedback(ByVal sender As Object, ByVal e As GiveFeedbackEventArgs)
        e.UseDefaultCursors = False
        If (e.Effect And DragDropEffects.Copy) = DragDropEffects.Copy Then
            GCursorLabel.gEffect = gCursorLib.gCursor.eEffect.geCustom
        Else
            GCursorLabel.gEffect = gCursorLib.gCursor.eEffect.geNone
        End If
        Windows.Forms.Cursor.Current = GCursorLabel.gCursor
    End Sub

    Private Sub Posto_DragOver(ByVal sender As Object, ByVal e As DragEventArgs)
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub Posto_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs)
        Metti(Source, Array.IndexOf(Posti, sender))
    End Sub

    ''' <summary>
    ''' The keys of the input modes come here before any control takes them.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        Return Tasto(keyData) OrElse MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ''' <summary>
    ''' Keyboard (3): the arrows move the highlight, Enter puts. Manual scanning (1): Space moves,
    ''' Enter puts. Automatic scanning (2): the timer moves, Space puts. Returns whether the key was
    ''' used.
    ''' </summary>
    Private Function Tasto(ByVal Chiave As Keys) As Boolean
        Select Case True
            Case My.Settings.ModalitaInput = 3 AndAlso (Chiave = Keys.Right OrElse Chiave = Keys.Down),
                 My.Settings.ModalitaInput = 1 AndAlso Chiave = Keys.Space
                Evidenzia(Evidenziato + 1)
            Case My.Settings.ModalitaInput = 3 AndAlso (Chiave = Keys.Left OrElse Chiave = Keys.Up)
                Evidenzia(Evidenziato - 1)
            Case (My.Settings.ModalitaInput = 3 OrElse My.Settings.ModalitaInput = 1) AndAlso Chiave = Keys.Enter,
                 My.Settings.ModalitaInput = 2 AndAlso Chiave = Keys.Space
                Inserisci()
            Case Else
                Return False
        End Select
        Return True
    End Function

    Private Sub TimerScansione_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerScansione.Tick
        Evidenzia(Evidenziato + 1)
    End Sub

    ''' <summary>
    ''' Moves the highlight to a place, wrapping around at both ends.
    ''' </summary>
    Private Sub Evidenzia(ByVal Posto As Integer)
        Posti(Evidenziato).BackColor = My.Settings.ColoreSfondoCasellaTesto
        Evidenziato = (Posto + Quanti) Mod Quanti
        Posti(Evidenziato).BackColor = My.Settings.ColoreScansione
    End Sub

    ''' <summary>
    ''' Puts the name on top of the pile in the highlighted place. Once the pile is empty the same
    ''' key starts the next round, as BottoneAvanti does.
    ''' </summary>
    Private Sub Inserisci()
        If InCima() Is Nothing Then
            GeneraEsercizio()
        Else
            Metti(InCima(), Evidenziato)
        End If
    End Sub
End Class
