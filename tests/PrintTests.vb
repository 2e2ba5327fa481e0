''' <summary>
''' Reports print through the print dialog to the default printer: the CUPS PDF printer, which
''' writes each job as a PDF file in ~/PDF.
''' </summary>
Public Class PrintTests

    ''' <summary>
    ''' Each report is sent through the Print dialog, and the text of the PDF it produces must
    ''' contain the report's title and some of its entries.
    ''' </summary>
    <Fact>
    Public Sub EachReportPrintsItsRequestsOrAnswers()
        Dim main As Form1 = StartProgram()
        Dim reports As New Dictionary(Of MenuItem, String()) From {
            {main.MenuItemPrntAll, {"All Requests (Requests and Answered)", "Request 1: Healing for Grandmother", "Request 4: Safe travel for the mission team"}},
            {main.MenuItemPrntReq, {"Current Prayer Requests", "Request 3: A new job for Tom", "Surgery is on Friday."}},
            {main.MenuItemPrntAns, {"My Answered Prayers", "Request 1: Safe travel for the mission team", "10-01-2026"}}}
        For Each report As KeyValuePair(Of MenuItem, String()) In reports
            ' The PDFs already present are noted, so the file this print adds can be told apart
            ' from them.
            Dim before As String() = PdfFiles()
            Answer("Print", Sub(dialog) Click(dialog, "OK"))
            Run(Sub() report.Key.PerformClick())
            Dim text As String = PdfText(WaitForNewPdf(before))
            For Each expected As String In report.Value
                Assert.Contains(expected, text)
            Next
        Next
        Run(Sub() main.Hide())
        ' Printing must leave no ReqPrnt.txt behind in the data folder.
        Assert.False(File.Exists(Path.Combine(Folder(), "ReqPrnt.txt")))
    End Sub

    <Fact>
    Public Sub AnsweredReportWithNoAnswersSaysSo()
        ' NewDataFolder also makes the new folder the program's data folder, so Folder() below
        ' starts on the emptied database.
        Query(NewDataFolder(), "DELETE FROM Answers")
        Dim main As Form1 = StartProgram(Folder())
        AnswerOK("PC Pray Printer Notification")
        Run(Sub() main.MenuItemPrntAns.PerformClick())
        ' The empty report shows only this message box, and no Print dialog is queued for it.
        Assert.Equal({"There are no Answered Prayers to Print"}, Messages.ToArray())
        Run(Sub() main.Hide())
    End Sub

    Private Function PdfFiles() As String()
        Dim folder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        ' A missing PDF folder counts as no files, so the first print can still be found.
        Return If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf"), New String() {})
    End Function

    Private Function WaitForNewPdf(ByVal before As String()) As String
        ' The loop polls 60 times at 500 ms, about 30 seconds, before it gives up.
        For waited As Integer = 1 To 60
            Dim added As String() = PdfFiles().Except(before).ToArray()
            If added.Length > 0 Then
                ' A found file gets another half second so the printer can finish writing it.
                Threading.Thread.Sleep(500)
                Return added(0)
            End If
            Threading.Thread.Sleep(500)
        Next
        Throw New TimeoutException("no PDF was printed")
    End Function

    Private Function PdfText(ByVal pdf As String) As String
        ' pdftotext's -raw keeps the text in content order, and "-" writes it to standard output,
        ' which is read here in full.
        Using tool As Process = Process.Start(New ProcessStartInfo("pdftotext", "-raw """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return tool.StandardOutput.ReadToEnd()
        End Using
    End Function

End Class
