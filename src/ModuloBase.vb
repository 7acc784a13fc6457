''' <summary>
''' Helpers shared by the forms: the set-up of each form, colours, folders, sounds and the names of
''' the days and months.
''' </summary>
Module ModuloBase

    Public NomeMesi(11) As String
    Public NomeGiorni(6) As String

    ''' <summary>
    ''' Called first in each form's Load. With UtilizzaCursoriProgramma on, the form takes the
    ''' program's own cursor; otherwise the default one.
    ''' </summary>
    Public Sub ImpostaForm(ByVal Modulo As Form)
        If My.Settings.UtilizzaCursoriProgramma Then
            Modulo.Cursor = Cursors.Hand
        Else
            Modulo.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Black on light backgrounds, white on dark ones.
    ''' </summary>
    Public Function ColoreContrasto(ByVal Colore As Color) As Color
        If Colore.R * 0.299 + Colore.G * 0.587 + Colore.B * 0.114 > 128 Then Return Color.Black
        Return Color.White
    End Function

    ''' <summary>
    ''' Folder of the reinforcement pictures si&lt;N&gt;.gif and no&lt;N&gt;.gif, ending with the
    ''' separator.
    ''' </summary>
    Public ReadOnly Property NomeCartellaPredefinitaImmaginiRinforzo As String
        Get
            Return IO.Path.Combine(My.Application.Info.DirectoryPath, "ImmaginiRinforzo") & IO.Path.DirectorySeparatorChar
        End Get
    End Property

    ''' <summary>
    ''' Folder of the sounds si&lt;N&gt;.wav and no&lt;N&gt;.wav, ending with the separator.
    ''' </summary>
    Public ReadOnly Property NomeCartellaSuoni As String
        Get
            Return IO.Path.Combine(My.Application.Info.DirectoryPath, "Suoni") & IO.Path.DirectorySeparatorChar
        End Get
    End Property

    Public Sub SuonoSi()
        Suona("si")
    End Sub

    Public Sub SuonoNo()
        Suona("no")
    End Sub

    ''' <summary>
    ''' Plays the chosen pair's sound while sounds are on; a missing file plays nothing.
    ''' </summary>
    Private Sub Suona(ByVal Tipo As String)
        Dim NomeFile As String = NomeCartellaSuoni & Tipo & My.Settings.SuoniRinforzoNumero.ToString & ".wav"
        If My.Settings.SuoniRinforzo AndAlso IO.File.Exists(NomeFile) Then
            Dim Suono As New Media.SoundPlayer(NomeFile)
            Suono.Play()
        End If
    End Sub

    Public Sub LeggiMesi()
        Dim Nomi() As String = {"gennaio", "febbraio", "marzo", "aprile", "maggio", "giugno", "luglio", "agosto", "settembre", "ottobre", "novembre", "dicembre"}
        Nomi.CopyTo(NomeMesi, 0)
    End Sub

    Public Sub LeggiGiorni()
        Dim Nomi() As String = {"lunedì", "martedì", "mercoledì", "giovedì", "venerdì", "sabato", "domenica"}
        Nomi.CopyTo(NomeGiorni, 0)
    End Sub

End Module
