' Stand-in for the ExtendedRichText library's ExtendedText control, which no package registry serves:
' a RichTextBox that tells and sets its scroll position in pixels and prints its text page by page.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Global.ExtendedRichText.WindowsFormsApplication1

    Public Class ExtendedText
        Inherits RichTextBox

        ''' <summary>
        ''' How far, in pixels, the text is scrolled up: the first character's distance above the top.
        ''' </summary>
        Public Property VScrollPos As Integer
            Get
                Return Math.Max(0, -GetPositionFromCharIndex(0).Y)
            End Get
            Set(value As Integer)
                ' The first character at or below that distance from the top of the text is scrolled into view.
                Dim top = GetPositionFromCharIndex(0).Y
                Dim low = 0, high = TextLength
                While low < high
                    Dim middle = (low + high) \ 2
                    If GetPositionFromCharIndex(middle).Y - top < value Then low = middle + 1 Else high = middle
                End While
                ShowCharacter(low)
            End Set
        End Property

        ''' <summary>
        ''' How far, in pixels, the text is scrolled to the left.
        ''' </summary>
        Public Property HScrollPos As Integer
            Get
                Return Math.Max(0, -GetPositionFromCharIndex(0).X)
            End Get
            Set(value As Integer)
                ShowCharacter(GetCharIndexFromPosition(New Point(value - HScrollPos, 0)))
            End Set
        End Property

        Private Sub ShowCharacter(index As Integer)
            SelectionStart = index
            SelectionLength = 0
            ScrollToCaret()
        End Sub

        ''' <summary>
        ''' Draws the text from charFrom (up to charTo) into the page's margins and returns the index of
        ''' the first character that did not fit, which is charTo when the rest was drawn.
        ''' </summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            Dim rest = Text.Substring(charFrom, charTo - charFrom)
            Dim fitted, lines As Integer
            e.Graphics.MeasureString(rest, Font, e.MarginBounds.Size, StringFormat.GenericDefault, fitted, lines)
            If fitted = 0 AndAlso rest.Length > 0 Then fitted = 1
            e.Graphics.DrawString(rest.Substring(0, fitted), Font, Brushes.Black, e.MarginBounds, StringFormat.GenericDefault)
            Return charFrom + fitted
        End Function
    End Class

End Namespace
