''' <summary>
''' Builds a mail message from six saved settings and the current requests, for the user to send
''' through an SMTP server or save as a text file. Each showing refills the one-row EmailInfo table
''' and the requests before BuildMessage writes the text box; Send also reads row 0 of EmailInfo.
''' Send and Save take the box as it stands, edits included.
''' </summary>
Public Class Export

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Each showing reads the six lines that MailSetup saved in PCMail.ini and the current
    ''' requests, and composes the message from them.
    ''' </summary>
    Private Sub Export_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            ReadMailInfo()
            DsRequests1.Clear()
            OleDbDataAdapter1.Fill(DsRequests1)
            TxtBoxMessage.Text = BuildMessage()
        End If
    End Sub

    Private Sub ReadMailInfo()
        ' A missing or short file leaves the remaining values empty; a file of four lines gives
        ' two empty ones.
        Dim sLines() As String = {"", "", "", "", "", ""}
        Dim i As Integer
        Dim iFileNumber As Integer = FreeFile()

        If Dir(CurrentDir & "\PCMail.ini") <> "" Then
            FileOpen(iFileNumber, CurrentDir & "\PCMail.ini", OpenMode.Input)
            For i = 0 To 5
                If Not EOF(iFileNumber) Then
                    sLines(i) = LineInput(iFileNumber)
                End If
            Next
            FileClose(iFileNumber)
        End If

        ' Cleared first so that EmailInfo(0) is the row just read, not one from an earlier
        ' showing.
        DsMailInfo1.Clear()
        DsMailInfo1.EmailInfo.AddEmailInfoRow(sLines(0), sLines(1), sLines(2), sLines(3), sLines(4), sLines(5))
    End Sub

    ''' <summary>
    ''' First line, the requests one per line, last line, then the closing.
    ''' </summary>
    Private Function BuildMessage() As String
        Dim rMail As DsMailInfo.EmailInfoRow = DsMailInfo1.EmailInfo(0)
        Dim rRequest As DataRow
        Dim sMessage As String

        ' With no settings file this gives two line breaks, then the requests each on its own
        ' line, then three more breaks and nothing else.
        sMessage = rMail.BodyTxt1 & vbCrLf & vbCrLf
        For Each rRequest In DsRequests1.Tables(0).Rows
            sMessage = sMessage & rRequest("Request") & vbCrLf
        Next
        sMessage = sMessage & vbCrLf & rMail.BodyTxt2 & vbCrLf & vbCrLf & rMail.CloseString
        Return sMessage
    End Function

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Dim rMail As DsMailInfo.EmailInfoRow = DsMailInfo1.EmailInfo(0)

        If Trim(TxtBoxTo.Text) = "" Then
            MsgBox("Please type the email address to send the prayer requests to.", MsgBoxStyle.Exclamation, "Export")
            Exit Sub
        End If

        Try
            ' Any failure, such as an empty server name or a refused connection, lands in the
            ' Catch and is shown with its message.
            Dim mailClient As New System.Net.Mail.SmtpClient(rMail.SMTPSvr)
            mailClient.Send(rMail.FromAddr, TxtBoxTo.Text, rMail.Subject, TxtBoxMessage.Text)
            MsgBox("The prayer requests were sent to " & TxtBoxTo.Text, MsgBoxStyle.Information, "Export")
        Catch ex As Exception
            MsgBox("The prayer requests could not be sent: " & ex.Message, MsgBoxStyle.Exclamation, "Export")
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim iFileNumber As Integer = FreeFile()
            FileOpen(iFileNumber, SaveFileDialog1.FileName, OpenMode.Output)
            ' Output mode replaces an existing file, and Print adds no line break, so the file
            ' holds exactly the box's text.
            Print(iFileNumber, TxtBoxMessage.Text)
            FileClose(iFileNumber)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
