''' <summary>
''' The third day exercise: the seven days around a circle, as FormMesi3 does with the months.
''' </summary>
Friend Class FormGiorni3
    Inherits FormEsercizio

    Public Sub New()
        MyBase.New(7, 3)
    End Sub
End Class
