' Stand-in for the outside RichTextBoxPrintCtrl control, which no registry serves: a RichTextBox
' that can print its text, page by page, on a PrintDocument's page.
Namespace RichTextBoxPrintCtrl
    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ''' <summary>
        ''' Draws the text from charFrom up to charTo in the control's font inside e.MarginBounds,
        ''' wrapping long lines, and returns the index of the first character not printed.
        ''' </summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As Printing.PrintPageEventArgs) As Integer
            ' Mono draws on a printer's page in points, whatever the page unit, but measures text in
            ' hundredths of an inch; such a page, unlike a preview's, has no visible clip bounds.
            If e.Graphics.VisibleClipBounds.IsEmpty Then e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
            Dim rest As String = Text.Substring(charFrom, charTo - charFrom)
            Dim fitted, lines As Integer
            Using format As New StringFormat(StringFormatFlags.LineLimit Or StringFormatFlags.NoClip)
                e.Graphics.MeasureString(rest, Font, e.MarginBounds.Size, format, fitted, lines)
                e.Graphics.DrawString(rest.Substring(0, fitted), Font, Brushes.Black, e.MarginBounds, format)
            End Using
            Return charFrom + fitted
        End Function
    End Class
End Namespace
