' Stand-in for LibreriaGestioneBase, an outside library that no registry serves: only the about box
' that FormMenu calls.
Namespace LibreriaGestioneBase

    Public Module Informazioni

        ''' <summary>
        ''' Shows the program's about box: its name and version on the given colour, and a button that
        ''' closes it. Nothing tells what the last parameter does, so it has no effect here.
        ''' </summary>
        Public Sub InformazioniMie(ByVal Colore As Color, ByVal Programma As String, ByVal Versione As String, ByVal Opzione As Boolean)
            Using Finestra As New Form
                Finestra.Text = Programma
                Finestra.BackColor = Colore
                Finestra.FormBorderStyle = FormBorderStyle.FixedDialog
                Finestra.StartPosition = FormStartPosition.CenterScreen
                Finestra.ClientSize = New Size(300, 150)
                Finestra.MinimizeBox = False
                Finestra.MaximizeBox = False
                Dim Testo As New Label
                Testo.Text = Programma & vbNewLine & Versione
                Testo.TextAlign = ContentAlignment.MiddleCenter
                Testo.SetBounds(10, 10, 280, 80)
                Dim Chiudi As New Button
                Chiudi.Text = "OK"
                Chiudi.DialogResult = DialogResult.OK
                Chiudi.SetBounds(110, 105, 80, 30)
                Finestra.Controls.Add(Testo)
                Finestra.Controls.Add(Chiudi)
                Finestra.AcceptButton = Chiudi
                Finestra.ShowDialog()
            End Using
        End Sub

    End Module

End Namespace
