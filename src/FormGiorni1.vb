''' <summary>
''' The first day exercise: the seven days in a row, in order from lunedì.
''' </summary>
Friend Class FormGiorni1
    Inherits FormEsercizio

    Public Sub New()
        MyBase.New(7, 1)
    End Sub
End Class
