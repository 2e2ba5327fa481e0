''' <summary>
''' Drives the main window through its grids, menus, status bar, dialogs and options file, with each
''' test starting the program on a fresh database folder and running its steps on the forms' thread
''' through Run. Assertions inside a step check what is on screen. Query and File reads made after
''' Run returns check what the step wrote to the database or to Options.ini. Dialogs a step opens
''' are queued beforehand with Answer or AnswerOK, in the order they will appear, and Run waits
''' until every queued window has been answered. Each test hides the main window in its last step.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartShowsRequestsPraiseAnswerAndStatus()
        Dim main As Form1 = StartProgram()
        Run(Sub()
                Dim headers As New List(Of String)
                For Each column As DataGridColumnStyle In main.DataGrid1.TableStyles("Requests").GridColumnStyles
                    headers.Add(column.HeaderText)
                Next
                ' The grid's column styles are looked up by the table style's name, and the header
                ' texts must come in this display order.
                Assert.Equal({"Prayed", "Request", "Topic", "Count", "Date Prayed", "Priority", "Answered", "Original Date"}, headers.ToArray())
                Assert.Equal(3, main.DataViewReq.Count)
                ' Select filters the praise table by the text shown, so exactly one row must match
                ' the praise on display.
                Assert.Single(main.PraiseSet1.Tables(0).Select("Praise = '" & main.TxtBoxPraise.Text & "'"))
                Assert.Equal("11-20-2026 - Safe travel for the mission team", main.TxtBoxAnswered.Text)
                Assert.Equal("Requests: 3", main.StatBarPanel1.Text)
                Assert.Equal("Answered Prayers: 1", main.StatBarPanel2.Text)
                Assert.Equal("Prayer Interval is: 1 Minute", main.StatBarPanel3.Text)
                ' Today is joined to the text with the current culture's date format, so the
                ' status bar is expected to format the date the same way.
                Assert.Equal("Today is: " & Today, main.StatBarPanel4.Text)
                ' The interval is in milliseconds: 1 minute is 60 × 1000 = 60000, which matches
                ' the "1 Minute" shown in the third panel.
                Assert.Equal(60000.0, main.Timer1.Interval)
                main.Hide()
            End Sub)
    End Sub

    <Fact>
    Public Sub EachGridColumnShowsAColumnOfItsTable()
        Dim main As Form1 = StartProgram()
        Run(Sub()
                For Each grid As DataGrid In {main.DataGrid1, main.DataGrid2}
                    ' Each grid's DataSource is taken to be a DataView, and its table's name
                    ' selects the table style to check.
                    Dim table As DataTable = CType(grid.DataSource, DataView).Table
                    For Each column As DataGridColumnStyle In grid.TableStyles(table.TableName).GridColumnStyles
                        Assert.True(table.Columns.Contains(column.MappingName), column.HeaderText & " shows " & column.MappingName)
                    Next
                Next
                main.Hide()
            End Sub)
    End Sub

    <Fact>
    Public Sub OptionsAreWrittenOnFirstStartKeptAndReadBack()
        Dim main As Form1 = StartProgram()
        Dim options As String = Path.Combine(Folder(), "Options.ini")
        Dim defaults As String() = File.ReadAllLines(options)
        ' On a first start the program writes all 24 option lines.
        Assert.Equal(24, defaults.Length)
        Run(Sub()
                ' Choosing an item sets the timer at once: 5 minutes is 5 × 60000 = 300000 ms.
                main.ComboBoxTimer.SelectedItem = "5 Minutes"
                Assert.Equal(300000.0, main.Timer1.Interval)
                main.MenuItemTimer.PerformClick()
                main.MenuItemStart.PerformClick()
                main.Hide()
            End Sub)
        Dim kept As String() = File.ReadAllLines(options)
        ' Each option line pads its name to a fixed width before "=value".
        Assert.Equal("TimerTime          =5 Minutes", kept(2))
        Assert.Equal("TimerOn            =0", kept(20))
        Assert.Equal("StartMode          =0", kept(21))
        ' The three changed lines are skipped, and the other 21 must be unchanged from the first
        ' start.
        For i As Integer = 0 To 23
            If i <> 2 And i <> 20 And i <> 21 Then Assert.Equal(defaults(i), kept(i))
        Next

        ' Starting on the same folder makes no new database, so the options saved above are read
        ' back.
        Dim again As Form1 = StartProgram(Folder())
        Run(Sub()
                Assert.False(again.MenuItemTimer.Checked)
                Assert.False(again.ComboBoxTimer.Enabled)
                Assert.Equal("Timer Turned Off", again.StatBarPanel3.Text)
                Assert.False(again.MenuItemStart.Checked)
                again.Hide()
            End Sub)
    End Sub

    ''' <summary>
    ''' The first request's Prayed box, the grid's current cell at the start, is ticked by a click
    ''' on it; Update keeps the focus in the grid, so the row's edit is still open.
    ''' </summary>
    <Fact>
    Public Sub PrayedTickedInTheGridAndUpdateCountsThePrayer()
        Dim main As Form1 = StartProgram()
        Run(Sub()
                ' Row 0, column 0 is the first request's Prayed box.
                Assert.Equal(New DataGridCell(0, 0), main.DataGrid1.CurrentCell)
                Dim cell As Drawing.Rectangle = main.DataGrid1.GetCellBounds(0, 0)
                ' The press lands at the centre of that cell, using integer division of its width
                ' and height.
                Dim press As New MouseEventArgs(MouseButtons.Left, 1, cell.X + cell.Width \ 2, cell.Y + cell.Height \ 2, 0)
                ' OnMouseDown is not public, so it is called through reflection; the grid then
                ' handles the press as if the mouse had clicked it.
                GetType(DataGrid).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.DataGrid1, {press})
                main.btnUpdate.PerformClick()
                Assert.Equal("Prayed This Session: 1", main.StatBarPanel5.Text)
                ' After Update counts the prayer, the row's Prayed flag is expected to be cleared
                ' again.
                Assert.False(CBool(main.DsRequests1.Tables(0).Rows(0)("PrayChk")))
                main.Hide()
            End Sub)
        ' SQLite returns integers as Long, so the count is compared with 1L.
        Assert.Equal(1L, Query(Folder(), "SELECT PCount FROM Requests WHERE RequestID = 1"))
        ' DateString gives today's date as month-day-year, and the last prayed date is expected to
        ' be stored in that form.
        Assert.Equal(DateString, Query(Folder(), "SELECT LastDatePray FROM Requests WHERE RequestID = 1"))
    End Sub

    <Fact>
    Public Sub AnsweredAndUpdateMovesTheRequestToAnsweredPrayers()
        Dim main As Form1 = StartProgram()
        Run(Sub()
                ' The second row is marked answered directly in the dataset, without the grid.
                main.DsRequests1.Tables(0).Rows(1)("Answered") = True
                main.btnUpdate.PerformClick()
                ' Index 1 of the view list is expected to bring the answered grid to the front,
                ' which gives it the lower child index.
                main.ComboBoxView.SelectedIndex = 1
                Assert.True(main.Controls.GetChildIndex(main.DataGrid2) < main.Controls.GetChildIndex(main.DataGrid1))
                ' The request moves over, so the answered prayers go from 1 to 2 and the requests
                ' from 3 to 2.
                Assert.Equal(2, main.DataViewAns.Count)
                Assert.Equal(2, main.DataViewReq.Count)
                main.Hide()
            End Sub)
        Assert.Equal(0L, Query(Folder(), "SELECT COUNT(*) FROM Requests WHERE Request = 'Wisdom for our pastor'"))
        ' The answered row keeps the request's original date.
        Assert.Equal("12-02-2026", Query(Folder(), "SELECT OrigDate FROM Answers WHERE Request = 'Wisdom for our pastor'"))
    End Sub

    <Fact>
    Public Sub TopicChosenInTheGridIsSaved()
        Dim main As Form1 = StartProgram()
        Run(Sub()
                ' The first ComboBox found among the grid's child controls is the editor of the
                ' Topic column.
                Dim topic As ComboBox = Find(Of ComboBox)(main.DataGrid1, Function(c) True)
                ' Column 2 is Topic, so making it current shows its ComboBox with row 0's topic.
                main.DataGrid1.CurrentCell = New DataGridCell(0, 2)
                Assert.True(topic.Visible)
                Assert.Equal("Health", topic.Text)
                main.DataGrid1.CurrentCell = New DataGridCell(1, 2)
                ' Moving to row 1 with no change leaves row 0's topic as it was.
                Assert.Equal("Health", main.DsRequests1.Tables(0).Rows(0)("Topic"))
                ' The ComboBox now edits row 1, so leaving the cell on the next line commits the
                ' new topic to that row, which is RequestID 2.
                topic.Text = "Family"
                main.DataGrid1.CurrentCell = New DataGridCell(0, 1)
                ' The editor is hidden once the current cell leaves the Topic column.
                Assert.False(topic.Visible)
                main.DsRequests1.Tables(0).Rows(2)("Priority") = True
                main.btnUpdate.PerformClick()
                main.Hide()
            End Sub)
        Assert.Equal("Family", Query(Folder(), "SELECT Topic FROM Requests WHERE RequestID = 2"))
        ' The provider is expected to return the stored priority as a Boolean.
        Assert.Equal(True, Query(Folder(), "SELECT Priority FROM Requests WHERE RequestID = 3"))
    End Sub

    <Fact>
    Public Sub SortPutsPriorityFirstThenLongestUnprayed()
        Dim main As Form1 = StartProgram()
        Run(Sub()
                main.DsRequests1.Tables(0).Rows(2)("Priority") = True
                main.MenuItemSort.PerformClick()
                Dim order As New List(Of String)
                For Each row As DataRowView In main.DataViewReq
                    order.Add(CStr(row("Request")))
                Next
                ' Only the third request is marked priority, so it is expected first; the
                ' remaining two follow in the order this test's name describes.
                Assert.Equal({"Healing for Grandmother", "A new job for Tom", "Wisdom for our pastor"}, order.ToArray())
                main.Hide()
            End Sub)
    End Sub

    <Fact>
    Public Sub SleepHidesAndRunsTheTimerUntilShown()
        Dim main As Form1 = StartProgram()
        Run(Sub()
                ' Sleep hides the window and starts the reminder timer; Show brings the window
                ' back and stops the timer.
                main.MenuItemSleep.PerformClick()
                Assert.False(main.Visible)
                Assert.True(main.Timer1.Enabled)
                main.MenuItemShow.PerformClick()
                Assert.True(main.Visible)
                Assert.False(main.Timer1.Enabled)
                main.Hide()
            End Sub)
    End Sub

    <Fact>
    Public Sub PreferencesAreSavedAndAppliedWithCustomColours()
        Dim main As Form1 = StartProgram()
        ' The editor is a shared instance, so the answer step below can set its controls before
        ' pressing them.
        Dim prefs As PrefEdit = PCPray_Version_1_0.PCPray.frmPrefEdit
        ' The three answers are matched in queue order: the editor, then a Color dialog answered
        ' OK, then a second Color dialog answered Cancel.
        Answer("Preferences Editor", Sub(dialog)
                                         ' The colour is preset, so the Color dialog that
                                         ' btnMainFrm opens returns it when it is answered OK.
                                         prefs.ColorDialog1.Color = System.Drawing.Color.FromArgb(10, 20, 30)
                                         prefs.btnMainFrm.PerformClick()
                                         Dim sleepColour As String = PCPray_Version_1_0.PCPray.OptionVal(3)
                                         prefs.btnSleep.PerformClick()
                                         ' The Sleep colour dialog is cancelled, so its option
                                         ' value must stay as it was.
                                         Assert.Equal(sleepColour, PCPray_Version_1_0.PCPray.OptionVal(3))
                                         prefs.CheckBox1.Checked = True
                                         prefs.CheckBox2.Checked = True
                                         prefs.btnDone.PerformClick()
                                     End Sub)
        AnswerOK("Color")
        Answer("Color", Sub(dialog) Click(dialog, "Cancel"))
        ' The menu click opens the editor; Run returns only once all three queued windows have
        ' been answered.
        Run(Sub() main.MenuItemPref.PerformClick())
        Run(Sub()
                Assert.Equal(System.Drawing.Color.FromArgb(10, 20, 30).ToArgb(), main.BackColor.ToArgb())
                Assert.True(main.MenuItemPref.Checked)
                main.Hide()
            End Sub)
        Dim options As String() = File.ReadAllLines(Path.Combine(Folder(), "Options.ini"))
        Assert.Equal("ReqGridLines       =1", options(17))
        ' The colour is saved as alpha, red, green and blue, each padded to three digits:
        ' FromArgb(10, 20, 30) has alpha 255 and becomes 255,010,020,030.
        Assert.Equal("MainFormColor      =255,010,020,030", options(18))
        Assert.Equal("UseCustom          =1", options(22))
    End Sub

    <Fact>
    Public Sub InfoWindowsOpenFromTheirMenusAndClose()
        Dim main As Form1 = StartProgram()
        Run(Sub()
                ' Each menu item is paired with the shared form it is expected to show.
                Dim windows As New Dictionary(Of MenuItem, Form) From {
                    {main.MenuItemPraise, PCPray_Version_1_0.PCPray.frmPraise},
                    {main.MenuItemHowToPray, PCPray_Version_1_0.PCPray.frmPraying},
                    {main.MenuItemKnowGod, PCPray_Version_1_0.PCPray.frmKnowGod},
                    {main.MenuItem2, PCPray_Version_1_0.PCPray.frmNoteables},
                    {main.MenuItemPCPray, PCPray_Version_1_0.PCPray.frmAbout}}
                For Each menu As MenuItem In windows.Keys
                    menu.PerformClick()
                    Assert.True(windows(menu).Visible, windows(menu).Text)
                Next
                Dim about As About = PCPray_Version_1_0.PCPray.frmAbout
                ' The About window's two buttons open the License and Support windows, which are
                ' checked and closed with the others.
                about.Licbtn.PerformClick()
                about.Supbtn.PerformClick()
                Dim opened As New List(Of Form)(windows.Values)
                opened.Add(PCPray_Version_1_0.PCPray.frmLicense)
                opened.Add(PCPray_Version_1_0.PCPray.frmSupport)
                For Each window As Form In opened
                    Assert.True(window.Visible, window.Text)
                    ' Each window is closed with its own OK button and must be hidden afterwards.
                    Click(window, "OK")
                    Assert.False(window.Visible, window.Text)
                Next
                main.Hide()
            End Sub)
    End Sub

End Class
