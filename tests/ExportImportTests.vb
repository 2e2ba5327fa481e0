Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Each test starts the program on data holding three requests, answers each dialog by its window
''' title, and checks the message boxes in Messages along with what reached disk or the database.
''' </summary>
Public Class ExportImportTests

    ''' <summary>
    ''' Mail Setup saves PCMail.ini with this machine's mail server, as a user fills it in.
    ''' </summary>
    Private Function StartWithMailSetup() As Form1
        Dim main As Form1 = StartProgram()
        Dim setup As MailSetup = PCPray_Version_1_0.PCPray.frmMailSetup
        ' Only the server, sender and closing are typed; the subject and both body lines keep the
        ' text already in the form, which the mail test below expects.
        Answer("Export and Email Configuration", Sub(dialog)
                                                     setup.TxtBoxSMTP.Text = "localhost"
                                                     setup.TxtBoxAddr.Text = "me@example.org"
                                                     setup.TxtBoxClose.Text = "Your friend, Ann"
                                                     Click(dialog, "Save")
                                                 End Sub)
        Run(Sub() main.MenuItemMailSetup.PerformClick())
        Return main
    End Function

    Private Sub Export(ByVal main As Form1, ByVal sendTo As String, ByVal button As String)
        Answer("Export Prayer Requests", Sub(dialog)
                                             PCPray_Version_1_0.PCPray.frmExport.TxtBoxTo.Text = sendTo
                                             Click(dialog, button)
                                         End Sub)
    End Sub

    ''' <summary>
    ''' Sends from the Export window, answers the message that follows and closes the window.
    ''' </summary>
    Private Sub SendAndClose(ByVal main As Form1, ByVal sendTo As String)
        ' The answers run in order: Send on the Export window, OK on the message that follows,
        ' then Close on the same window, all set up before the menu click opens it.
        Export(main, sendTo, "Send")
        AnswerOK("Export")
        Answer("Export Prayer Requests", Sub(dialog) Click(dialog, "Close"))
        Run(Sub() main.MenuItemExport.PerformClick())
    End Sub

    <Fact>
    Public Sub ExportSendsTheRequestsThroughTheMailServer()
        Dim main As Form1 = StartWithMailSetup()
        ' Port 25 on the loopback address, the default SMTP port that SmtpClient uses for
        ' localhost, is served on another task while the UI sends.
        Dim mailServer As New TcpListener(IPAddress.Loopback, 25)
        Dim mail As String = Nothing
        mailServer.Start()
        Dim serving As Threading.Tasks.Task = Threading.Tasks.Task.Run(Sub() mail = ReceiveOneMail(mailServer))
        SendAndClose(main, "friend@example.org")
        ' The server task must finish within 10 seconds, meaning the client reached QUIT or hung
        ' up.
        Assert.True(serving.Wait(10000))
        mailServer.Stop()
        Assert.Equal({"The prayer requests were sent to friend@example.org"}, Messages.ToArray())
        Assert.Contains("From: me@example.org", mail)
        Assert.Contains("To: friend@example.org", mail)
        Assert.Contains("Subject: Prayer Reqeusts from:", mail)
        ' Line one, a blank line, the requests in database order, a blank line, then line two: the
        ' layout that BuildMessage writes.
        Assert.Contains("I would like to ask you to pray for these prayer requests" & vbCrLf & vbCrLf & "Healing for Grandmother" & vbCrLf & "Wisdom for our pastor" & vbCrLf & "A new job for Tom" & vbCrLf & vbCrLf & "I hope", mail)
        Assert.Contains("Your friend, Ann", mail)
        Run(Sub() main.Hide())
    End Sub

    <Fact>
    Public Sub ExportSavesTheSameMessageToAFile()
        Dim main As Form1 = StartWithMailSetup()
        Dim saved As String = Path.Combine(Folder(), "requests.txt")
        ' An empty address is fine here, since only Send checks the To box.
        Export(main, "", "Save")
        Answer("Save As", Sub(dialog) ChooseFile(dialog, saved))
        Answer("Export Prayer Requests", Sub(dialog) Click(dialog, "Close"))
        Run(Sub() main.MenuItemExport.PerformClick())
        ' The file equals the box's text, so saving added no line break.
        Assert.Equal(PCPray_Version_1_0.PCPray.frmExport.TxtBoxMessage.Text, File.ReadAllText(saved))
        Assert.StartsWith("I would like to ask you to pray for these prayer requests", File.ReadAllText(saved))
        Assert.EndsWith("Your friend, Ann", File.ReadAllText(saved))
        Run(Sub() main.Hide())
    End Sub

    <Fact>
    Public Sub ExportWithoutAnAddressAsksForOne()
        Dim main As Form1 = StartWithMailSetup()
        ' A single space trims to empty, so Send stops before any connection and AnswerOK answers
        ' the warning instead.
        SendAndClose(main, " ")
        Assert.Equal({"Please type the email address to send the prayer requests to."}, Messages.ToArray())
        Run(Sub() main.Hide())
    End Sub

    ''' <summary>
    ''' Before Mail Setup has been used there is no PCMail.ini: the message holds just the
    ''' requests, and Send, with no server named, reports its failure.
    ''' </summary>
    <Fact>
    Public Sub ExportBeforeMailSetupComposesTheRequestsAlone()
        Dim main As Form1 = StartProgram()
        SendAndClose(main, "friend@example.org")
        ' All six settings are empty: two breaks, the three requests, then one break before the
        ' empty line two and two before the empty closing.
        Assert.Equal(vbCrLf & vbCrLf & "Healing for Grandmother" & vbCrLf & "Wisdom for our pastor" & vbCrLf & "A new job for Tom" & vbCrLf & vbCrLf & vbCrLf & vbCrLf, PCPray_Version_1_0.PCPray.frmExport.TxtBoxMessage.Text)
        ' With no server named, sending fails and the error text follows the prefix.
        Assert.StartsWith("The prayer requests could not be sent: ", Assert.Single(Messages))
        Run(Sub() main.Hide())
    End Sub

    <Fact>
    Public Sub MailSetupSaveWritesTheSixLinesAndCancelKeepsThem()
        Dim main As Form1 = StartProgram()
        Dim setup As MailSetup = PCPray_Version_1_0.PCPray.frmMailSetup
        Dim typed As String() = {"mail.example.org", "me@example.org", "Pray with us", "Please pray:", "Thank you.", "Ann"}
        Answer("Export and Email Configuration", Sub(dialog)
                                                     setup.TxtBoxSMTP.Text = typed(0)
                                                     setup.TxtBoxAddr.Text = typed(1)
                                                     setup.TxtBoxSubject.Text = typed(2)
                                                     ' A line break typed in a box is saved as a space.
                                                     setup.RTxtBoxLine1.Text = "Please" & vbLf & "pray:"
                                                     setup.RTxtBoxLine2.Text = typed(4)
                                                     setup.TxtBoxClose.Text = typed(5)
                                                     Click(dialog, "Save")
                                                 End Sub)
        Run(Sub() main.MenuItemMailSetup.PerformClick())
        ' The file holds the six values in order: server, sender, subject, line one, line two,
        ' closing.
        Assert.Equal(typed, File.ReadAllLines(Path.Combine(Folder(), "PCMail.ini")))
        Answer("Export and Email Configuration", Sub(dialog)
                                                     setup.TxtBoxSMTP.Text = "other.example.org"
                                                     ' Changing the server and pressing Cancel leaves the
                                                     ' file untouched.
                                                     Click(dialog, "Cancel")
                                                 End Sub)
        Run(Sub() main.MenuItemMailSetup.PerformClick())
        Assert.Equal(typed, File.ReadAllLines(Path.Combine(Folder(), "PCMail.ini")))
        Run(Sub() main.Hide())
    End Sub

    <Fact>
    Public Sub ImportAddsTheCheckedLines()
        Dim main As Form1 = StartProgram()
        Dim list As String = Path.Combine(Folder(), "list.txt")
        ' Of the four lines, the blank one is skipped and the spaces around the third are trimmed,
        ' so three items are listed, all checked.
        File.WriteAllText(list, "Strength for Mary" & vbLf & vbLf & "  Comfort for the Lee family  " & vbLf & "A safe trip for Dad" & vbLf)
        Dim form As Import = PCPray_Version_1_0.PCPray.frmImport
        Answer("Import Prayer Requests", Sub(dialog) Click(dialog, "Open File..."))
        Answer("Open", Sub(dialog) ChooseFile(dialog, list))
        Answer("Import Prayer Requests", Sub(dialog)
                                             Assert.Equal(3, form.ChkListRequests.CheckedItems.Count)
                                             ' Unchecking the first item leaves two to import.
                                             form.ChkListRequests.SetItemChecked(0, False)
                                             Click(dialog, "Import")
                                         End Sub)
        AnswerOK("Import")
        Answer("Import Prayer Requests", Sub(dialog) Click(dialog, "Close"))
        Run(Sub() main.MenuItemImport.PerformClick())
        Assert.Equal({"2 prayer requests were imported."}, Messages.ToArray())
        Run(Sub()
                ' Three requests plus the two imported gives 5 in the main view.
                Assert.Equal(5, main.DataViewReq.Count)
                main.Hide()
            End Sub)
        ' Query reads the database file directly: the unchecked line is absent, and the trimmed
        ' one was stored with the table's defaults and today's date.
        Assert.Equal(0L, Query(Folder(), "SELECT COUNT(*) FROM Requests WHERE Request = 'Strength for Mary'"))
        Assert.Equal(1L, Query(Folder(), "SELECT COUNT(*) FROM Requests WHERE Request = 'Comfort for the Lee family' AND PCount = 0 AND PrayChk = 0 AND Priority = 0 AND Answered = 0 AND ReqDate = '" & DateString & "'"))
        Assert.Equal(1L, Query(Folder(), "SELECT COUNT(*) FROM Requests WHERE Request = 'A safe trip for Dad'"))
    End Sub

    <Fact>
    Public Sub ImportWithNothingCheckedSaysSo()
        Dim main As Form1 = StartProgram()
        ' Nothing was opened, so the list is empty and Import only warns.
        Answer("Import Prayer Requests", Sub(dialog) Click(dialog, "Import"))
        AnswerOK("Import")
        Answer("Import Prayer Requests", Sub(dialog) Click(dialog, "Close"))
        Run(Sub() main.MenuItemImport.PerformClick())
        Assert.Equal({"No prayer requests are checked to import."}, Messages.ToArray())
        Run(Sub() main.Hide())
        ' The database still holds just its three requests.
        Assert.Equal(3L, Query(Folder(), "SELECT COUNT(*) FROM Requests"))
    End Sub

    ''' <summary>
    ''' Answers one SMTP conversation on this machine and gives the message it carried.
    ''' </summary>
    Private Function ReceiveOneMail(ByVal mailServer As TcpListener) As String
        ' A minimal SMTP server: it greets with 220, answers each command with 250, replies 354 on
        ' DATA and collects lines up to a lone dot, and ends with 221 after QUIT or when the
        ' client hangs up.
        Dim message As New Text.StringBuilder
        Using client As TcpClient = mailServer.AcceptTcpClient()
            Dim reader As New StreamReader(client.GetStream())
            Dim writer As New StreamWriter(client.GetStream()) With {.AutoFlush = True, .NewLine = vbCrLf}
            writer.WriteLine("220 localhost")
            Dim line As String = reader.ReadLine()
            Do Until line Is Nothing OrElse line.StartsWith("QUIT")
                If line.StartsWith("DATA") Then
                    writer.WriteLine("354 end with a dot")
                    line = reader.ReadLine()
                    Do Until line = "."
                        ' Headers and body are both collected, so the From, To and Subject checks
                        ' search the same text as the body.
                        message.Append(line).Append(vbCrLf)
                        line = reader.ReadLine()
                    Loop
                End If
                ' The 250 sent after the data's dot also accepts the message.
                writer.WriteLine("250 OK")
                line = reader.ReadLine()
            Loop
            writer.WriteLine("221 bye")
        End Using
        Return message.ToString()
    End Function

End Class
