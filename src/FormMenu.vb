' Main menu: each button opens one of the other forms and then closes the menu. The load handler
' hides some choices based on a saved input-mode setting, and the exit button ends the program.
Imports LibreriaGestioneBase

Friend Class FormMenu
    Sub mnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Click
        InformazioniMie(Color.AntiqueWhite, "Giorni e mesi", "versione 1.6", False)

    End Sub

    Sub mnuConf_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuConf.Click
        FormConfigura.Show()
        Me.Close()
    End Sub
    Sub mnudocum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        ' The PDF path is built from the application's directory, so the document must sit beside
        ' the executable.
        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\giocasillabe.pdf")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' After the close, End stops the whole process, including any other open forms.
        Me.Close()
        End
    End Sub

    Private Sub FormMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ImpostaForm(Me)
        ' With ModalitaInput at 0, all seven navigation buttons stay visible; at 1 or more, the
        ' buttons opening FormGiorni3, FormMesi3 and FormCalendario are hidden, leaving four.
        If My.Settings.ModalitaInput > 0 Then
            Button3.Visible = False
            Button6.Visible = False
            Button7.Visible = False
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FormGiorni1.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        FormGiorni2.Show()
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        FormGiorni3.Show()
        Me.Close()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        FormMesi1.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        FormMesi2.Show()
        Me.Close()
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        FormMesi3.Show()
        Me.Close()
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        FormCalendario.Show()
        Me.Close()
    End Sub
End Class
