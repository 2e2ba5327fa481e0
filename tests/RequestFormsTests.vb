''' <summary>
''' Covers the reminder window and the add-request window opened from the main window. Remind
''' shortens the timer and puts the main window to sleep, so the "Time To Pray" window opens during
''' Run and is answered with one of its buttons. The tests then check the window's visibility, the
''' timer and the database: only "I Prayed" counts a prayer. The add tests queue answers to the
''' request form and to any message box it raises, in the order they appear.
''' </summary>
Public Class RequestFormsTests

    ''' <summary>
    ''' The prayer timer is made short so that it elapses during the test; each answer sets it
    ''' long again, so no second reminder comes.
    ''' </summary>
    Private Sub Remind(ByVal main As Form1, ByVal button As String)
        ' The answer is queued before the timer starts, so it is ready when the window appears.
        Answer("Time To Pray", Sub(dialog)
                                   ' Setting the interval back to 10 minutes before the click
                                   ' keeps a second reminder from opening during the test.
                                   main.Timer1.Interval = 600000
                                   Click(dialog, button)
                               End Sub)
        Run(Sub()
                ' 300 ms lets the reminder elapse soon after Sleep starts the timer.
                main.Timer1.Interval = 300
                main.MenuItemSleep.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub ReminderIPrayedCountsTheRequestShown()
        Dim main As Form1 = StartProgram()
        Remind(main, "I Prayed")
        Run(Sub()
                Assert.False(main.Visible)
                Assert.True(main.Timer1.Enabled)
                main.MenuItemShow.PerformClick()
                main.Hide()
            End Sub)
        ' The prayed request is the one counted once with today's date as its last prayed date.
        Dim prayed As String = CStr(Query(Folder(), "SELECT Request FROM Requests WHERE PCount = 1 AND LastDatePray = '" & DateString & "'"))
        ' It must be the request that the reminder window showed.
        Assert.Equal(PCPray_Version_1_0.PCPray.frmPrayNow.TxtBoxRequest.Text, prayed)
    End Sub

    <Fact>
    Public Sub ReminderLaterWaitsAndPrayNowShowsTheWindow()
        Dim main As Form1 = StartProgram()
        ' Later keeps the window hidden and the timer running, so a second reminder can be set up.
        Remind(main, "Later")
        Run(Sub()
                Assert.False(main.Visible)
                Assert.True(main.Timer1.Enabled)
            End Sub)
        Remind(main, "Pray Now")
        Run(Sub()
                Assert.True(main.Visible)
                ' Pray Now shows the main window and stops the timer.
                Assert.False(main.Timer1.Enabled)
                main.Hide()
            End Sub)
        ' Neither Later nor Pray Now counts a prayer, so every count stays 0.
        Assert.Equal(0L, Query(Folder(), "SELECT SUM(PCount) FROM Requests"))
    End Sub

    <Fact>
    Public Sub AddedRequestIsInTheGridAndTheDatabase()
        Dim main As Form1 = StartProgram()
        Dim form As AddRequest1 = PCPray_Version_1_0.PCPray.frmAddRequest1
        Answer("Add A Prayer Request", Sub(dialog)
                                           ' The topic list is checked before the form is filled
                                           ' in.
                                           Assert.True(form.ComboBoxTopic.Items.Contains("Missions"))
                                           form.TxtBoxRequest.Text = "Peace for the Smith family"
                                           form.TxtBoxMemo.Text = "They moved house."
                                           form.ComboBoxTopic.Text = "Family"
                                           form.ChkBoxPriority.Checked = True
                                           Click(dialog, "Add")
                                       End Sub)
        Run(Sub() main.btnAddReq.PerformClick())
        Run(Sub()
                Assert.Equal(4, main.DataViewReq.Count)
                Assert.Equal("Requests: 4", main.StatBarPanel1.Text)
                main.Hide()
            End Sub)
        ' The new row is expected to have its memo, topic and priority, and a prayer count
        ' starting at 0.
        Assert.Equal(1L, Query(Folder(), "SELECT COUNT(*) FROM Requests WHERE Request = 'Peace for the Smith family' AND ReqMemo = 'They moved house.' AND Topic = 'Family' AND Priority = 1 AND PCount = 0"))
    End Sub

    <Fact>
    Public Sub EmptyRequestIsRefused()
        Dim main As Form1 = StartProgram()
        ' Pressing Add with no request typed raises the "Add Request" message box.
        Answer("Add A Prayer Request", Sub(dialog) Click(dialog, "Add"))
        AnswerOK("Add Request")
        ' After the message the request window is still open, so this third answer matches it
        ' again and cancels it.
        Answer("Add A Prayer Request", Sub(dialog) Click(dialog, "Cancel"))
        Run(Sub() main.btnAddReq.PerformClick())
        Assert.Equal({"Please type the prayer request before you add it."}, Messages.ToArray())
        Run(Sub()
                Assert.Equal(3, main.DataViewReq.Count)
                main.Hide()
            End Sub)
        ' The refused request is never stored, so the database still holds 3 requests.
        Assert.Equal(3L, Query(Folder(), "SELECT COUNT(*) FROM Requests"))
    End Sub

End Class
