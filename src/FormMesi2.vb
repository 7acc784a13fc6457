''' <summary>
''' The second month exercise: the twelve months in two rows, starting from a random month.
''' </summary>
Friend Class FormMesi2
    Inherits FormEsercizio

    Public Sub New()
        MyBase.New(12, 2)
    End Sub
End Class
