' Stand-in for FengariSystem.Windows.Forms.WinFormResizer, an outside library that no registry
' serves: it keeps only the members that the program's designers set.
Imports System.ComponentModel

Namespace FengariSystem.Windows.Forms

    ''' <summary>
    ''' Scales the controls of its Target form, location, size and font, by the ratio of each new
    ''' client size to the one before, starting from the size in the designer.
    ''' </summary>
    Public Class WinFormResizer
        Inherits Component
        Implements ISupportInitialize

        Private Dimensione As Size

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Name As String
        Public Property ReferenceDpi As Integer
        Public Property ReferenceHeight As Integer
        Public Property ReferenceWidth As Integer
        ''' <summary>Only False is used: the form's bounds are not stored.</summary>
        Public Property SaveTargetBounds As Boolean
        Public Property Target As System.Windows.Forms.Form

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' The designer calls this after the form's ClientSize is set, so that size is the start.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Dimensione = Target.ClientSize
            AddHandler Target.ClientSizeChanged, AddressOf Ridimensiona
        End Sub

        Private Sub Ridimensiona(ByVal sender As Object, ByVal e As EventArgs)
            Dim Nuova As Size = Target.ClientSize
            ' A minimized form has no client area to scale to.
            If Nuova.Width = 0 OrElse Nuova.Height = 0 Then Exit Sub
            Dim Rapporto As New SizeF(CSng(Nuova.Width / Dimensione.Width), CSng(Nuova.Height / Dimensione.Height))
            Dimensione = Nuova

            ' The form's font and the fonts set on a control itself are scaled once; the others
            ' follow their parent.
            Dim ConFont As New List(Of Control) From {Target}
            TrovaFont(Target, ConFont)
            Dim RapportoFont As Single = Math.Min(Rapporto.Width, Rapporto.Height)
            For Each c As Control In ConFont
                c.Font = New Font(c.Font.FontFamily, c.Font.Size * RapportoFont, c.Font.Style, c.Font.Unit)
            Next
            For Each c As Control In Target.Controls
                c.Scale(Rapporto)
            Next
        End Sub

        Private Sub TrovaFont(ByVal Padre As Control, ByVal ConFont As List(Of Control))
            For Each c As Control In Padre.Controls
                If c.Font IsNot Padre.Font Then ConFont.Add(c)
                TrovaFont(c, ConFont)
            Next
        End Sub
    End Class

End Namespace
