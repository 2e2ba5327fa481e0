''' <summary>
''' Checks the program's use of its database file: saved work reappears when the program starts
''' again on the same folder, and a missing file stops the program with a message. The first test
''' drives the main form in this process; the second runs a separate process and handles its window
''' with xdotool.
''' </summary>
Public Class DatabaseTests

    <Fact>
    Public Sub WorkIsStillThereWhenTheProgramStartsAgain()
        Dim main As Form1 = StartProgram()
        Answer("Add A Prayer Request", Sub(dialog)
                                           PCPray_Version_1_0.PCPray.frmAddRequest1.TxtBoxRequest.Text = "Rain for the farms"
                                           Click(dialog, "Add")
                                       End Sub)
        Run(Sub() main.btnAddReq.PerformClick())
        Run(Sub()
                ' Row 1 is marked answered and row 3, the request just added, is marked prayed,
                ' before Update is clicked.
                main.DsRequests1.Tables(0).Rows(1)("Answered") = True
                main.DsRequests1.Tables(0).Rows(3)("PrayChk") = True
                main.btnUpdate.PerformClick()
                main.Hide()
            End Sub)

        Dim again As Form1 = StartProgram(Folder())
        Run(Sub()
                ' Three requests plus the added one, less the answered one, leaves 3, and the
                ' prayed request's count has gone from 0 to 1.
                Assert.Equal(3, again.DataViewReq.Count)
                Dim added As DataRow = again.DsRequests1.Tables(0).Select("Request = 'Rain for the farms'")(0)
                Assert.Equal(1, added("PCount"))
                Assert.Single(again.Answered1.Tables(0).Select("Request = 'Wisdom for our pastor' AND OrigDate = '12-02-2026'"))
                again.Hide()
            End Sub)
    End Sub

    ''' <summary>
    ''' The program is started in a folder without its database, in a process of its own since
    ''' it ends itself: it shows its message box (titled with the program's name) and, once it
    ''' is answered, ends, leaving no database behind.
    ''' </summary>
    <Fact>
    Public Sub MissingDatabaseIsReportedAndTheProgramEnds()
        Dim emptyFolder As String = NewDataFolder()
        File.Delete(Path.Combine(emptyFolder, "PCPray.mdb"))
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PCPrayVersion10.exe") & """")
        start.WorkingDirectory = emptyFolder
        start.UseShellExecute = False
        Using program As Process = Process.Start(start)
            Try
                ' --sync waits for a window with that title, and timeout caps the wait at 20
                ' seconds; a nonzero exit means no such window appeared.
                Assert.True(Xdotool("search --sync --name ^PCPrayVersion10$"), "no message box")
                Assert.False(Xdotool("search --onlyvisible --name ""^PC Prayer Reminder$"""), "the main window opened")
                Xdotool("search --name ^PCPrayVersion10$ windowfocus --sync key Return")
                Assert.True(program.WaitForExit(20000), "the program did not end")
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
        Assert.False(File.Exists(Path.Combine(emptyFolder, "PCPray.mdb")))
    End Sub

    Private Function Xdotool(ByVal arguments As String) As Boolean
        ' The output is read to the end before waiting, so a full pipe can't hold the tool.
        Using tool As Process = Process.Start(New ProcessStartInfo("timeout", "20 xdotool " & arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return tool.ExitCode = 0
        End Using
    End Function

End Class
