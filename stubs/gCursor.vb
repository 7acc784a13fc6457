' Stand-in for gCursorLib.gCursor, an outside library that no registry serves: it keeps only the
' members that FormMesi3 sets and calls, and makes a drag cursor that shows a text in a box.
Imports System.ComponentModel
Imports System.IO

Namespace gCursorLib

    Public Class gCursor
        Inherits Component

        Public Enum eEffect
            geNone
            geCustom
        End Enum

        Public Enum eScrolling
            gsNone
        End Enum

        Public Enum eTextAutoFit
            gtSizeAdjust
        End Enum

        Public Enum eTextFade
            gfNone
        End Enum

        Public Enum eType
            gtImageBox
        End Enum

        Private Cursore As Cursor

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property gBlackBitBack As Boolean
        Public Property gBoxShadow As Boolean
        Public Property gCursorImage As Bitmap
        Public Property gEffect As eEffect
        Public Property gFont As Font = New Font("Arial", 12)
        Public Property gHotSpot As ContentAlignment
        Public Property gIBTransp As Integer
        Public Property gImage As Bitmap
        Public Property gImageBorderColor As Color
        Public Property gImageBox As Size
        Public Property gImageBoxColor As Color
        Public Property gITransp As Integer
        Public Property gScrolling As eScrolling
        Public Property gShowImageBox As Boolean
        Public Property gShowTextBox As Boolean
        Public Property gTBTransp As Integer
        Public Property gText As String = ""
        Public Property gTextAlignment As ContentAlignment
        Public Property gTextAutoFit As eTextAutoFit
        Public Property gTextBorderColor As Color
        Public Property gTextBox As Size
        Public Property gTextBoxColor As Color
        Public Property gTextColor As Color
        Public Property gTextFade As eTextFade
        Public Property gTextMultiline As Boolean
        Public Property gTextShadow As Boolean
        Public Property gTextShadowColor As Color
        Public Property gTextShadower As New TextShadower
        Public Property gTTransp As Integer
        Public Property gType As eType

        ''' <summary>
        ''' The cursor made by MakeCursor while gEffect is geCustom, the no-drop cursor otherwise.
        ''' </summary>
        Public ReadOnly Property gCursor As Cursor
            Get
                If gEffect = eEffect.geCustom AndAlso Cursore IsNot Nothing Then Return Cursore
                Return Cursors.No
            End Get
        End Property

        ''' <summary>
        ''' Draws gText in a box, with its shadow where gTextShadow is on, and makes the cursor of it.
        ''' </summary>
        Public Sub MakeCursor(ByVal Crea As Boolean)
            Dim Box As Size = gTextBox
            If gTextAutoFit = eTextAutoFit.gtSizeAdjust Then
                Box = Size.Ceiling(TextRenderer.MeasureText(gText, gFont)) + New Size(12, 8)
            End If
            ' An icon is at most 255 pixels a side, and Mono's X11 cursors need a width in whole bytes.
            Box = New Size(Math.Min(((Box.Width + 7) \ 8) * 8, 248), Math.Min(Box.Height, 255))
            Using Immagine As New Bitmap(Box.Width, Box.Height)
                Using g As Graphics = Graphics.FromImage(Immagine)
                    Dim Area As New Rectangle(Point.Empty, Box)
                    If gShowTextBox Then
                        g.FillRectangle(New SolidBrush(gTextBoxColor), Area)
                        g.DrawRectangle(New Pen(gTextBorderColor, 2), 1, 1, Box.Width - 2, Box.Height - 2)
                    End If
                    Dim Formato As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                    If gTextShadow Then
                        Dim Ombra As New RectangleF(gTextShadower.Offset, Box)
                        g.DrawString(gText, gFont, New SolidBrush(Color.FromArgb(gTextShadower.ShadowTransp, gTextShadowColor)), Ombra, Formato)
                    End If
                    g.DrawString(gText, gFont, New SolidBrush(gTextColor), Area, Formato)
                End Using
                Cursore = CreaCursore(Immagine, PuntoCaldo(Box))
            End Using
        End Sub

        Private Function PuntoCaldo(ByVal Box As Size) As Point
            Dim x As Integer = Box.Width \ 2
            Dim y As Integer = Box.Height \ 2
            Dim Nome As String = gHotSpot.ToString()
            If Nome.EndsWith("Left") Then x = 0
            If Nome.EndsWith("Right") Then x = Box.Width - 1
            If Nome.StartsWith("Top") Then y = 0
            If Nome.StartsWith("Bottom") Then y = Box.Height - 1
            Return New Point(x, y)
        End Function

        ''' <summary>
        ''' Saves the picture as an icon and turns it into a cursor file, whose header holds the hot
        ''' spot: resource type 2 at byte 2, hot spot x and y at bytes 10 and 12.
        ''' </summary>
        Private Shared Function CreaCursore(ByVal Immagine As Bitmap, ByVal Punto As Point) As Cursor
            Dim Flusso As New MemoryStream
            Icon.FromHandle(Immagine.GetHicon()).Save(Flusso)
            Dim Dati As Byte() = Flusso.ToArray()
            BitConverter.GetBytes(CUShort(2)).CopyTo(Dati, 2)
            BitConverter.GetBytes(CUShort(Punto.X)).CopyTo(Dati, 10)
            BitConverter.GetBytes(CUShort(Punto.Y)).CopyTo(Dati, 12)
            Return New Cursor(New MemoryStream(Dati))
        End Function

    End Class

    ''' <summary>
    ''' The shadow settings of gCursor's text.
    ''' </summary>
    Public Class TextShadower
        Public Property Alignment As ContentAlignment
        Public Property Blur As Single
        Public Property Font As Font
        Public Property Offset As PointF
        Public Property Padding As Padding
        Public Property ShadowColor As Color
        Public Property ShadowTransp As Integer = 128
        Public Property Text As String
        Public Property TextColor As Color

        Public Sub OffsetXY(ByVal Valore As Single)
            Offset = New PointF(Valore, Valore)
        End Sub
    End Class

End Namespace
