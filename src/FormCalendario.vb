''' <summary>
''' The calendar: one month with its name and year at the top, the days under their weekday from
''' lunedì, and today marked in ColoreScansione. It opens on the current month.
''' </summary>
Friend Class FormCalendario

    Private Intestazioni(6) As Label
    ''' <summary>
    ''' Six weeks of seven days; the cells outside the month are hidden.
    ''' </summary>
    Private Caselle(41) As Label
    ''' <summary>
    ''' The first day of the month shown.
    ''' </summary>
    Private MeseMostrato As Date

    Public Sub New()
        InitializeComponent()
        For i As Integer = 0 To 41
            If i < 7 Then
                Intestazioni(i) = New Label With {.Location = New Point(70 + i * 92, 115), .Size = New Size(90, 30), .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Verdana", 9.75!, FontStyle.Bold)}
                Controls.Add(Intestazioni(i))
            End If
            Caselle(i) = New Label With {.Location = New Point(70 + (i Mod 7) * 92, 150 + (i \ 7) * 62), .Size = New Size(90, 60), .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Verdana", 14.25!, FontStyle.Bold)}
            Controls.Add(Caselle(i))
        Next
    End Sub

    Private Sub mnuEsci_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEsci.Click
        FormMenu.Show()
        Me.Close()
    End Sub

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ImpostaForm(Me)
        LeggiMesi()
        LeggiGiorni()
        For i As Integer = 0 To 6
            Intestazioni(i).Text = Testo(NomeGiorni(i))
            Intestazioni(i).ForeColor = ColoreContrasto(My.Settings.ColoreSfondo)
        Next
        For Each Casella As Label In Caselle
            Casella.ForeColor = My.Settings.ColoreTesto
        Next
        EtichettaMese.BackColor = My.Settings.ColoreSfondoCasellaTesto
        EtichettaMese.ForeColor = My.Settings.ColoreTesto
        MostraMese(Date.Today)

        FormSfondo.Show()
        FormSfondo.BackColor = My.Settings.ColoreSfondo
        Me.BackColor = My.Settings.ColoreSfondo
    End Sub

    Private Function Testo(ByVal Nome As String) As String
        If My.Settings.Maiuscolo Then Return Nome.ToUpper()
        Return Nome
    End Function

    ''' <summary>
    ''' Shows the month of the given day: its first day goes under its weekday, Monday being
    ''' column 0, and the days run to the month's length.
    ''' </summary>
    Private Sub MostraMese(ByVal Giorno As Date)
        MeseMostrato = New Date(Giorno.Year, Giorno.Month, 1)
        EtichettaMese.Text = Testo(NomeMesi(Giorno.Month - 1)) & " " & Giorno.Year
        ' DayOfWeek counts from Sunday = 0.
        Dim Colonna As Integer = (MeseMostrato.DayOfWeek + 6) Mod 7
        Dim Lunghezza As Integer = Date.DaysInMonth(Giorno.Year, Giorno.Month)
        For i As Integer = 0 To 41
            Dim Numero As Integer = i - Colonna + 1
            Caselle(i).Visible = Numero >= 1 AndAlso Numero <= Lunghezza
            Caselle(i).Text = Numero.ToString
            Caselle(i).BackColor = If(MeseMostrato.AddDays(Numero - 1) = Date.Today, My.Settings.ColoreScansione, My.Settings.ColoreSfondoCasellaTesto)
        Next
    End Sub

    Private Sub BottonePrecedente_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BottonePrecedente.Click
        MostraMese(MeseMostrato.AddMonths(-1))
    End Sub

    Private Sub BottoneSuccessivo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BottoneSuccessivo.Click
        MostraMese(MeseMostrato.AddMonths(1))
    End Sub
End Class
