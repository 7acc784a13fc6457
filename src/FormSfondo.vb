''' <summary>
''' The plain background behind an exercise: borderless, maximized, nothing on it. The exercise
''' that shows it sets its colour.
''' </summary>
Friend Class FormSfondo
    Inherits System.Windows.Forms.Form

    Public Sub New()
        FormBorderStyle = FormBorderStyle.None
        WindowState = FormWindowState.Maximized
        ShowInTaskbar = False
    End Sub
End Class
