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
            Dim rest As String = Text.Substring(charFrom, charTo - charFrom)
            Dim fitted, lines As Integer
            Using format As New StringFormat(StringFormatFlags.LineLimit)
                e.Graphics.MeasureString(rest, Font, e.MarginBounds.Size, format, fitted, lines)
                e.Graphics.DrawString(rest.Substring(0, fitted), Font, Brushes.Black, e.MarginBounds, format)
            End Using
            Return charFrom + fitted
        End Function
    End Class
End Namespace
