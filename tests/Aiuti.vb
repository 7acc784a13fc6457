Imports System.Reflection

''' <summary>
''' What the tests share: the program's own form instances and settings, and the non-public members
''' that the forms' handlers and controls reach.
''' </summary>
Module Aiuti

    ''' <summary>
    ''' The program's default form instances; reading one whose form was disposed yields a new
    ''' instance, which is how a test reopens a form.
    ''' </summary>
    Public ReadOnly Property Moduli As Giorni_e_mesi.My.MyProject.MyForms
        Get
            Return Giorni_e_mesi.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Impostazioni As Giorni_e_mesi.My.MySettings
        Get
            Return Giorni_e_mesi.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' Month and day names in calendar order, the week from Monday, matched against the forms'
    ''' texts and tags.
    ''' </summary>
    Public ReadOnly Mesi() As String = {"gennaio", "febbraio", "marzo", "aprile", "maggio", "giugno", "luglio", "agosto", "settembre", "ottobre", "novembre", "dicembre"}
    Public ReadOnly Giorni() As String = {"lunedì", "martedì", "mercoledì", "giovedì", "venerdì", "sabato", "domenica"}

    ''' <summary>
    ''' Private members of a base type are not returned for the derived type, so the search climbs
    ''' BaseType until a type yields the name; if none does, Tipo ends as Nothing and GetMember
    ''' throws. Of several overloads, the first one returned is used.
    ''' </summary>
    Private Function Membro(ByVal Tipo As Type, ByVal Nome As String) As MemberInfo
        Const Tutti As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Do While Tipo.GetMember(Nome, Tutti).Length = 0
            Tipo = Tipo.BaseType
        Loop
        Return Tipo.GetMember(Nome, Tutti)(0)
    End Function

    Public Function Campo(ByVal Oggetto As Object, ByVal Nome As String) As Object
        Return DirectCast(Membro(Oggetto.GetType(), Nome), FieldInfo).GetValue(Oggetto)
    End Function

    Public Sub Imposta(ByVal Oggetto As Object, ByVal Nome As String, ByVal Valore As Object)
        DirectCast(Membro(Oggetto.GetType(), Nome), FieldInfo).SetValue(Oggetto, Valore)
    End Sub

    Public Function Chiama(ByVal Oggetto As Object, ByVal Nome As String, ByVal ParamArray Argomenti() As Object) As Object
        Return DirectCast(Membro(Oggetto.GetType(), Nome), MethodInfo).Invoke(Oggetto, Argomenti)
    End Function

    ''' <summary>
    ''' DoEvents runs the messages queued while showing, so the form is settled before the test
    ''' reads it.
    ''' </summary>
    Public Function Apri(Of T As Form)(ByVal Modulo As T) As T
        Modulo.Show()
        Application.DoEvents()
        Return Modulo
    End Function

    ''' <summary>
    ''' Raised through reflection since labels and panels have no PerformClick.
    ''' </summary>
    Public Sub Clicca(ByVal Controllo As Control)
        Chiama(Controllo, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The end of a drag: the text dropped on a control, as DoDragDrop delivers it.
    ''' </summary>
    Public Sub Lascia(ByVal Destinazione As Control, ByVal Testo As String)
        Chiama(Destinazione, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.Text, Testo), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
    End Sub

    ''' <summary>
    ''' ProcessCmdKey's result says whether the form handled the key.
    ''' </summary>
    Public Function Premi(ByVal Modulo As Form, ByVal Tasto As Keys) As Boolean
        Return Chiama(Modulo, "ProcessCmdKey", New Message(), Tasto)
    End Function

    ''' <summary>
    ''' Setting Value raises no Scroll event, so the handler is invoked with the new position.
    ''' </summary>
    Public Sub Scorri(ByVal Barra As ScrollBar, ByVal Valore As Integer)
        Barra.Value = Valore
        Chiama(Barra, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, Valore))
    End Sub

    Public Function Colore(ByVal Immagine As Image) As Integer
        Return DirectCast(Immagine, Bitmap).GetPixel(2, 2).ToArgb()
    End Function
End Module

''' <summary>
''' Each test starts from the default settings and closes the forms it opened.
''' </summary>
Public MustInherit Class ProvaModuli
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds one instance per test, so each test starts from default settings.
    ''' </summary>
    Protected Sub New()
        Impostazioni.Reset()
    End Sub

    ''' <summary>
    ''' OpenForms is copied first, since closing a form removes it from the collection being walked.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Modulo As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            Modulo.Close()
        Next
        Application.DoEvents()
    End Sub
End Class
