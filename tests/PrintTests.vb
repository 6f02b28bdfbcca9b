''' <summary>
''' File > Print preview and Print: the main form's handlers page the log through the print
''' control.
''' </summary>
Public Class PrintTests

    <Fact>
    Public Sub PrintingTheLog_GivesSeveralPages_AndEveryPrintStartsFromTheFirstCharacter()
        Using mainForm As New frmMainForm
            mainForm.rtfLog.Text = String.Join(vbLf, Enumerable.Range(1, 200).Select(Function(i) "Log line " & i))
            Dim firstPages As Integer = PrintedPages(mainForm.PrintDocument1)
            Assert.True(firstPages > 1)
            Assert.Equal(firstPages, PrintedPages(mainForm.PrintDocument1))
        End Using
    End Sub

    Private Shared Function PrintedPages(ByVal document As Printing.PrintDocument) As Integer
        Dim preview As New Printing.PreviewPrintController
        document.PrintController = preview
        document.Print()
        Return preview.GetPreviewPageInfo().Length
    End Function
End Class
