''' <summary>
''' The first month exercise: the twelve months in two rows, in order from gennaio.
''' </summary>
Friend Class FormMesi1
    Inherits FormEsercizio

    Public Sub New()
        MyBase.New(12, 1)
    End Sub
End Class
