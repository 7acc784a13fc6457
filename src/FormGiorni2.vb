''' <summary>
''' The second day exercise: the seven days in a row, starting from a random day.
''' </summary>
Friend Class FormGiorni2
    Inherits FormEsercizio

    Public Sub New()
        MyBase.New(7, 2)
    End Sub
End Class
