' Runs the main window of a prayer-request tracker. At load it fills four datasets from an OLE DB
' database and reads saved options. It then styles two grids bound to the request and answered
' views, and shows a random praise line and a random answered prayer. Hiding the window through
' Sleep starts Timer1 when the timer option is on; each Elapsed event stops the timer and shows a
' prompt dialog. Depending on flags that dialog sets, the handler either brings the window back or
' credits one randomly chosen request with a prayer and restarts the timer. The Exit and Quit menu
' items and the Closing event each commit grid edits, save requests, answers and options, and end
' the process.
Imports System.Data.OleDb
Imports System.Timers

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form1 Load
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Ensures that ininfile can be read allowing for successful database connection
        ChDir(CurrentDir)
        ' The timer is kept stopped while the window is visible; it is started when the window is
        ' hidden through Sleep.
        Timer1.Stop()

        '8/2/00 read database file, if database is not found prompt user and exit
        Try
            ' Filling the requests table first also tests whether the database can be opened; any
            ' exception shows a message, calls DisposeofIcon and ends the process before the other
            ' adapters run.
            OleDbDataAdapter1.Fill(DsRequests1)
        Catch
            MsgBox("PC Prayer Reminder cannot find the Prayer Database. Check the Database.Txt file on your Installation CD for instructions", MsgBoxStyle.Critical)
            DisposeofIcon()
            End
        End Try
        '----------------------------------------------------------------

        OleDbDataAdapter2.Fill(PraiseSet1)
        OleDbDataAdapter3.Fill(TopicAdd1)
        OleDbDataAdapter4.Fill(Answered1)
        ' Options must be loaded before the OptionVal checks and the grid setup below, which read
        ' them.
        LoadOptions()

        ' With ContinueUpdateOnError set, a row that fails to save is marked with an error and the
        ' remaining rows are still sent, so one bad row does not make Update throw.
        OleDbDataAdapter1.ContinueUpdateOnError = True
        OleDbDataAdapter4.ContinueUpdateOnError = True

        ' These fields are shared aliases of the designer datasets; Timer1_Elapsed and
        ' btnAddReq_Click work through them.
        dsRequest = DsRequests1
        tblRequest = dsRequest.Tables(0)

        dsTopics = TopicAdd1
        tblTopics = dsTopics.Tables(0)

        dsAnswers = Answered1
        tblAnswers = dsAnswers.Tables(0)

        ' OptionVal(20) holds the timer switch as "0" or "1"; when it is off, the interval combo
        ' is disabled and SetTimerOption below applies no interval.
        If OptionVal(20) = "0" Then
            MenuItemTimer.Checked = False
            ComboBoxTimer.Enabled = False
            StatBarPanel3.Text = "Timer Turned Off"
        Else
            ComboBoxTimer.Text = OptionVal(2)
        End If

        If OptionVal(21) = "0" Then
            MenuItemStart.Checked = False
        End If

        ' Custom colors apply only when OptionVal(22) is "1"; otherwise SetupGrid1 and SetupGrid2
        ' use light blue and white.
        If OptionVal(22) = "1" Then
            MenuItemPref.Checked = True
            ColorSetup()
        End If

        SetupGrid1(DataGrid1)
        DataGrid1.DataSource = DataViewReq
        SetupGrid2(DataGrid2)
        DataGrid2.DataSource = DataViewAns
        SetTimerOption()

        DataGrid1.CurrentCell = New DataGridCell(0, 0)
        FillStatBar()
        PraiseItem()
        GetAnAnswer()
        ' IPrayed is the session prayer count shown in the status bar; it is reset whenever the
        ' window is shown or put to sleep.
        FormShow = 0  'flag to indicate splash is not already open
        IPrayed = 0 'prayer for this application session
    End Sub

    'MenuItemShow Click
    Private Sub MenuItemShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemShow.Click

        ' Showing the window resets the session count and stops the timer, so no prompt appears
        ' while the window is in use.
        IPrayed = 0   'reinitialize: stop and start
        FillStatBar()
        Me.Show()
        Timer1.Stop()

    End Sub

    'MenuItemSleep Click
    Private Sub MenuItemSleep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSleep.Click

        ' Timer1 runs only while the window is hidden and the timer option is checked.
        If MenuItemTimer.Checked = True Then
            Timer1.Start()
        End If
        Me.Hide()

        ' Moving the current cell ends any edit in the request grid, so the edited value is in the
        ' table before UpdateLDP runs; a new random request is then picked for the next prompt.
        DataGrid1.CurrentCell = New DataGridCell(0, 0)
        UpdateLDP()
        GetBulletReq()
        IPrayed = 0
        FillStatBar()

    End Sub


    ' MenuItemExit Click
    Private Sub MenuItemExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemExit.Click

        ' The order is UpdateLDP, then UpdateDataSets, which saves both datasets and the options
        ' and closes the connection, then icon removal and cleanup. End terminates the process at
        ' once, so nothing after it runs.
        UpdateLDP()
        UpdateDataSets()
        DisposeofIcon()
        'cleanup installationee
        CleanupOnClose()
        End

    End Sub

    'MenuItemTimer Click
    Private Sub MenuItemTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemTimer.Click
        ' The check mark is the timer's on/off state; both branches store the choice in
        ' OptionVal(20), and the options file is written at the end.
        If MenuItemTimer.Checked = True Then
            Timer1.Stop()
            Timer1.Enabled = False
            MenuItemTimer.Checked = False
            OptionVal(20) = "0"
            ComboBoxTimer.Enabled = False
            StatBarPanel3.Text = "Timer Turned Off"
        Else
            ' Setting Enabled and then calling Stop leaves the timer stopped; it starts counting
            ' only when the window is hidden.
            Timer1.Enabled = True
            Timer1.Stop()
            MenuItemTimer.Checked = True
            ComboBoxTimer.Enabled = True
            ComboBoxTimer.Text = OptionVal(2)
            ' Reapplies the saved interval text; CalcTimerTime converts it to milliseconds and
            ' writes the options file itself.
            Timertime = OptionVal(2)
            OptionVal(20) = "1"
            CalcTimerTime()
            StatBarPanel3.Text = "Prayer Interval is: " & Timertime
        End If

        OptionsWriteToFile()

    End Sub

    'Timer1 Elapsed
    Private Sub Timer1_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed

        Dim rBullet As DataRow
        Dim iID As Integer
        Dim IpCount As Integer

        ' Stopping first keeps the timer from firing again while the modal prompt is open.
        Timer1.Stop()
        frmPrayNow.ShowDialog()

        ' PrayNowResult and BulletYes are set by frmPrayNow. A result of 1 brings the window back
        ' with a fresh praise line and answer and leaves the timer stopped. BulletYes credits the
        ' request shown in the prompt and restarts the timer; any other outcome just restarts it.
        If PrayNowResult = 1 Then
            DataGrid1.CurrentCell = New DataGridCell(0, 0)
            PraiseItem()
            GetAnAnswer()
            Me.Show()
        ElseIf BulletYes = 1 Then
            DataGrid1.CurrentCell = New DataGridCell(0, 0)
            RequestRowCount()
            iID = 0
            IpCount = 0
            ' Looks for the row whose first column equals BulletID, the request chosen by
            ' GetBulletReq, and stops at the first match; if no row matches, nothing changes.
            For Each rBullet In tblRequest.Rows

                iID = rBullet.Item(0)
                If iID = BulletID Then
                    ' The fifth column is read as the current count, and that value plus one is
                    ' written to Pcount.
                    IpCount = rBullet.Item(4)
                    rBullet.Item("Pcount") = IpCount + 1
                    rBullet.Item("LastDatePray") = DateString
                    ' TimeString is 24-hour hh:mm:ss, so characters 1-2 and 4-5 store the hour and
                    ' minute with no separator; for example, "14:35:07" gives "1435".
                    rBullet.Item("LastTimePray") = Microsoft.VisualBasic.Left(TimeString, 2) & Mid(TimeString, 4, 2)
                    Exit For
                End If
            Next
            ' Saves the change right away, then picks the next request for the following prompt.
            OleDbDataAdapter1.Update(dsRequest)
            GetBulletReq()
            Timer1.Start()
        Else
            Timer1.Start()
        End If

    End Sub

    'MenuItemQuit Click
    Private Sub MenuItemQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemQuit.Click

        ' Same shutdown sequence as Exit, preceded by moving the current cell so a pending grid
        ' edit is committed.
        DataGrid1.CurrentCell = New DataGridCell(0, 0)
        UpdateLDP()
        UpdateDataSets()
        DisposeofIcon()
        'cleanup installationee
        CleanupOnClose()
        End

    End Sub

    'Form Closing
    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Closing the window does not just hide it: the handler saves and ends the process like
        ' Quit.
        DataGrid1.CurrentCell = New DataGridCell(0, 0)
        UpdateLDP()
        UpdateDataSets()
        DisposeofIcon()
        'cleanup installationee
        CleanupOnClose()
        End

    End Sub

    'MenuItemAbout Click
    Private Sub MenuItemAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim objAbout As New About
        objAbout.ShowDialog()

    End Sub


    'Sleep button Click
    Private Sub Sleep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sleep.Click
        ' Same steps as the Sleep menu item: start the timer if its option is on, hide the window,
        ' commit the grid edit, choose the next request and reset the session count.
        If MenuItemTimer.Checked = True Then
            Timer1.Start()
        End If
        Me.Hide()

        DataGrid1.CurrentCell = New DataGridCell(0, 0)
        UpdateLDP()
        GetBulletReq()
        IPrayed = 0
        FillStatBar()

    End Sub

    'Return request rowcount
    Sub RequestRowCount()

        ' Counts only the rows visible through DataViewReq; GetBulletReq uses this as its random
        ' bound, so the index stays within the view.
        RequestCount = DataViewReq.Count

    End Sub


    ' View A Praise Item
    Sub PraiseItem()

        Dim rPraise As DataRow
        Dim iCount As Integer
        Dim iPicker As Integer
        Dim dtmTime As DateTime
        Dim objRnd As Random
        Dim myTables As DataTableCollection = PraiseSet1.Tables
        Dim myTable As DataTable = myTables(0)

        ' Counts the praise rows one by one; the count becomes the exclusive upper bound of the
        ' random pick.
        For Each rPraise In myTable.Rows
            iCount += 1
        Next
        ' The time, with millisecond accuracy, is used to set the seed.
        dtmTime = DateTime.Now
        ' Ticks is a 64-bit value; masking with &H7FFFFFFF keeps its low 31 bits, so the seed fits
        ' a non-negative Integer.
        objRnd = New Random(dtmTime.Ticks And &H7FFFFFFF)

        ' Next(iCount) returns 0 to iCount - 1; with 12 praise rows, for example, the index is 0
        ' to 11.
        iPicker = objRnd.Next(iCount)
        rPraise = myTable.Rows(iPicker)
        ' The second column of the chosen row is shown as the praise text.
        TxtBoxPraise.Text = rPraise.Item(1)

    End Sub

    'Menu Item Praise Click
    Private Sub MenuItemPraise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPraise.Click
        frmPraise.Show()
    End Sub

    'MenuItemHowToPray Click
    Private Sub MenuItemHowToPray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemHowToPray.Click

        frmPraying.Show()

    End Sub


    ''' <summary>
    ''' Picks one random request from the view and stores its text and ID in BulletReq and BulletID
    ''' for the timer prompt. With an empty view, BulletReq stays empty and BulletID keeps its
    ''' previous value.
    ''' </summary>
    Private Sub GetBulletReq()

        Dim drvBullet As DataRowView
        Dim imyValue As Integer
        BulletReq = ""
        RequestRowCount()

        If RequestCount > 0 Then
            ' The time, with millisecond accuracy, is used to set the seed.
            Dim objRnd As New Random(Date.Now.Ticks And &H7FFFFFFF)

            imyValue = objRnd.Next(RequestCount)
            ' The index is taken from the view, not the table, so the view's filter and sort
            ' decide which requests can be chosen.
            drvBullet = DataViewReq.Item(imyValue)
            BulletReq = drvBullet("Request")
            BulletID = drvBullet("RequestID")
        End If

    End Sub

    ''' <summary>
    ''' Mirrors RequestRowCount for the answered view; GetAnAnswer uses this count as its random
    ''' bound.
    ''' </summary>
    Sub AnswerRowCount()

        AnswerCount = DataViewAns.Count

    End Sub


    'Toggle Selected Combobox View
    Private Sub ComboBoxView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxView.SelectedIndexChanged

        ' Index 0 brings the request grid and its text box to the front, and index 1 the answered
        ' grid; both grids stay loaded and only their z-order changes.
        Select Case ComboBoxView.SelectedIndex
            Case 0
                DataGrid1.BringToFront()
                TextBox1.BringToFront()
            Case 1
                DataGrid2.BringToFront()
                TextBox2.BringToFront()
                ' Switching to the answers view also runs UpdateLDP.
                UpdateLDP()
        End Select

    End Sub

    'MenuItemKnowGod Click
    Private Sub MenuItemKnowGod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemKnowGod.Click
        frmKnowGod.Show()
    End Sub


    ''' <summary>
    ''' Request and answer counts come from the views themselves, so they match what the grids show.
    ''' </summary>
    Private Sub FillStatBar()
        RequestRowCount()
        StatBarPanel1.Text = "Requests: " & DataViewReq.Count.ToString
        AnswerRowCount()
        StatBarPanel2.Text = "Answered Prayers: " & DataViewAns.Count.ToString
        StatBarPanel4.Text = "Today is: " & Today
        StatBarPanel5.Text = "Prayed This Session: " & IPrayed
    End Sub

    ''' <summary>
    ''' Writes pending request and answer changes through adapters 1 and 4, then the options, and
    ''' closes the connection; the praise and topic sets are not written here.
    ''' </summary>
    Private Sub UpdateDataSets()

        DataGrid1.CurrentCell = New DataGridCell(0, 0)
        Me.OleDbDataAdapter1.Update(DsRequests1)
        Me.OleDbDataAdapter4.Update(Answered1)
        OptionsWriteToFile()
        OleDbConnection1.Close()

    End Sub

    ''' <summary>
    ''' Shows one random answered prayer as "date - request"; when DataViewAns is empty, a fixed
    ''' message is shown instead.
    ''' </summary>
    Private Sub GetAnAnswer()
        Dim drvAns As DataRowView
        Dim imyAnsValue As Integer
        Dim sANSDate As String
        Dim sANSAnswer As String

        AnswerRowCount()
        If AnswerCount > 0 Then

            Dim objAnsRnd As New Random(Date.Now.Ticks And &H7FFFFFFF)
            imyAnsValue = objAnsRnd.Next(AnswerCount)
            drvAns = DataViewAns.Item(imyAnsValue)

            sANSDate = drvAns("AnswerDate")
            sANSAnswer = drvAns("Request")

            TxtBoxAnswered.Text = sANSAnswer
            TxtBoxAnswered.Text = sANSDate & " - " & sANSAnswer
        Else
            TxtBoxAnswered.Text = "There are no Current Answered Prayers in your File"
        End If


    End Sub

    'Add Request Button Click
    Private Sub btnAddReq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddReq.Click

        Dim rNew As DataRow

        UpdateLDP()
        OleDbDataAdapter1.Update(DsRequests1)

        ' These shared fields are filled by frmAddRequest1; blanking them first keeps values from
        ' an earlier add out of this one.
        NewRequest = ""
        NewMemo = ""
        NewTopic = ""
        NewPriority = False

        frmAddRequest1.ShowDialog()

        ' A row is built only when the dialog sets AddReqReturn to 1. The new request starts
        ' unprayed and unanswered with a count of 0, and both its request date and last-prayed
        ' date are set to the current date.
        If AddReqReturn = 1 Then

            rNew = dsRequest.Tables(0).NewRow
            rNew("PrayChk") = False
            rNew("Request") = NewRequest
            rNew("ReqDate") = DateString
            rNew("Priority") = NewPriority
            rNew("Topic") = NewTopic
            rNew("PCount") = 0
            rNew("LastDatePray") = DateString
            rNew("ReqMemo") = NewMemo
            rNew("LastTimePray") = Microsoft.VisualBasic.Left(TimeString, 2) & Mid(TimeString, 4, 2)
            rNew("Answered") = False

            dsRequest.Tables(0).Rows.Add(rNew)

        End If

        ' After saving, the table is cleared and refilled, so it holds the rows as stored,
        ' including any values the database assigned on insert.
        OleDbDataAdapter1.Update(DsRequests1)
        dsRequest.Clear()
        OleDbDataAdapter1.Fill(DsRequests1)


    End Sub

    'SetupGrid1
    Private Sub SetupGrid1(ByRef DataGrid1 As System.Windows.Forms.DataGrid)
        ' Builds the request grid's table style: colors first, then eight columns. The style takes
        ' effect only because its MappingName, "Requests", matches the bound table's name.
        Dim RequestChoice As DataGridControlColumn
        Dim DGCBoxRequestChoice As ComboBox

        'Color and GridLine Setup
        Call GridColorSetup()

        Grid1TableStyle.MappingName = "Requests"

        'Alternate Colors 
        If OptionVal(22) = "1" Then
            ' The DG1 color components and DGGridLine are set by GridColorSetup, which is called
            ' just above, so that call must come first.
            Grid1TableStyle.AlternatingBackColor = Color.FromArgb(255, DG1RedAlt, DG1GreenAlt, DG1BlueAlt)
            Grid1TableStyle.BackColor = Color.FromArgb(255, DG1Red1, DG1Green1, DG1Blue1)
            Grid1TableStyle.GridLineColor = System.Drawing.Color.Black
            If DGGridLine = True Then
                Grid1TableStyle.GridLineStyle = System.Windows.Forms.DataGridLineStyle.Solid
            Else
                Grid1TableStyle.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
            End If
        Else
            Grid1TableStyle.AlternatingBackColor = System.Drawing.Color.LightBlue
            Grid1TableStyle.BackColor = System.Drawing.Color.White
        End If


        'Check Box Column Setup
        With Grid1ColStyle1
            .HeaderText = "Prayed"
            .MappingName = "PrayChk"
            .Width = 50
            .Alignment = HorizontalAlignment.Center
            .AllowNull = False
        End With

        'Request Textbox Column Setup  
        Dim Grid1ColStyle2 As New System.Windows.Forms.DataGridTextBoxColumn
        With Grid1ColStyle2
            .HeaderText = "Request"
            .MappingName = "Request"
            .Width = 300

        End With

        'Topic Combo Box
        RequestChoice = New DataGridControlColumn(GetType(ComboBox), "Text", _
        "TextChanged", 120, 20, 20)
        ' The Topic column hosts a combo box whose drop-down list is filled from the first column
        ' of each topic row.
        RequestChoice.HeaderText = "Topic"
        RequestChoice.MappingName = "Topic"
        RequestChoice.Width = 75
        DGCBoxRequestChoice = RequestChoice.InnerControl

        'Fill Topic ComboBox with Topic varieties 
        Dim dsTopic As DataSet = TopicAdd1
        Dim rTopic As DataRow
        Dim myTables As DataTableCollection = dsTopic.Tables
        Dim myTable As DataTable = myTables(0)

        For Each rTopic In myTable.Rows
            DGCBoxRequestChoice.Items.Add(rTopic.Item(0))
        Next

        'Prayer Count Column Setup   
        Dim Grid1ColStyle4 As New System.Windows.Forms.DataGridTextBoxColumn
        ' Count, date prayed and original date are read-only because the code maintains them: the
        ' timer prompt updates count and last date, and the add handler sets the original date.
        With Grid1ColStyle4
            .HeaderText = "Count"
            .MappingName = "PCount"
            .Width = 55
            .Alignment = HorizontalAlignment.Center
            .ReadOnly = True
        End With

        'Last Date Prayed
        With Grid1ColStyle5
            .HeaderText = "Date Prayed"
            .MappingName = "LastDatePray"
            .Width = 80
            .Alignment = HorizontalAlignment.Center
            .ReadOnly = True
        End With

        'Priority Column Setup
        With Grid1ColStyle6
            .HeaderText = "Priority"
            .MappingName = "Priority"
            .Width = 65
            .Alignment = HorizontalAlignment.Center
            .AllowNull = False
        End With

        'Answered Column Setup
        With Grid1ColStyle7
            .HeaderText = "Answered"
            .MappingName = "Answered"
            .Width = 60
            .Alignment = HorizontalAlignment.Center
            .AllowNull = False
        End With

        'original date
        Dim Grid1ColStyle8 As New System.Windows.Forms.DataGridTextBoxColumn
        With Grid1ColStyle8
            .HeaderText = "Original Date"
            .MappingName = "ReqDate"
            .Width = 80
            .Alignment = HorizontalAlignment.Center
            .ReadOnly = True
        End With

        'add column styles to table
        With Grid1TableStyle.GridColumnStyles
            ' The array order is the on-screen column order; a column style left out of this array
            ' is not shown.
            .AddRange(New DataGridColumnStyle() {Grid1ColStyle1, Grid1ColStyle2, RequestChoice, Grid1ColStyle4, Grid1ColStyle5, Grid1ColStyle6, Grid1ColStyle7, Grid1ColStyle8})
        End With

        'add table style
        DataGrid1.TableStyles.Add(Grid1TableStyle)


    End Sub

    'SetupGrid2
    Private Sub SetupGrid2(ByRef DataGrid2 As System.Windows.Forms.DataGrid)

        ' The answered grid follows the same color rules, is mapped to the table "Answers", and
        ' has five columns; only Request and Answer Date are editable.
        Call GridColorSetup()
        Grid2TableStyle.MappingName = "Answers"


        'Alternate Colors
        If OptionVal(22) = "1" Then
            Grid2TableStyle.AlternatingBackColor = Color.FromArgb(255, DG1RedAlt, DG1GreenAlt, DG1BlueAlt)
            Grid2TableStyle.BackColor = Color.FromArgb(255, DG1Red1, DG1Green1, DG1Blue1)
            Grid2TableStyle.GridLineColor = System.Drawing.Color.Black
            If DGGridLine = True Then
                Grid2TableStyle.GridLineStyle = System.Windows.Forms.DataGridLineStyle.Solid
            Else
                Grid2TableStyle.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
            End If
        Else
            Grid2TableStyle.AlternatingBackColor = System.Drawing.Color.LightBlue
            Grid2TableStyle.BackColor = System.Drawing.Color.White
        End If

        'Request Textbox Column Setup  
        Dim Grid2ColStyle1 As New DataGridTextBoxColumn
        With Grid2ColStyle1
            .HeaderText = "Request"
            .MappingName = "Request"
            .Width = 330

        End With

        'AnswerDate Textbox Column Setup
        Dim Grid2ColStyle2 As New DataGridTextBoxColumn
        With Grid2ColStyle2
            .HeaderText = "Answer Date"
            .MappingName = "AnswerDate"
            .Width = 90
            .Alignment = HorizontalAlignment.Center
        End With

        'Topic
        Dim Grid2ColStyle3 As New DataGridTextBoxColumn
        With Grid2ColStyle3
            .HeaderText = "Topic"
            .MappingName = "Topic"
            .Width = 75
            .Alignment = HorizontalAlignment.Center
            .ReadOnly = True
        End With

        'Prayer Count
        Dim Grid2ColStyle4 As New DataGridTextBoxColumn
        With Grid2ColStyle4
            .HeaderText = "Count"
            .MappingName = "PCount"
            .Width = 55
            .Alignment = HorizontalAlignment.Center
            .ReadOnly = True
        End With

        'Original Create Date
        Dim Grid2ColStyle5 As New DataGridTextBoxColumn
        With Grid2ColStyle5
            .HeaderText = "Original Date"
            .MappingName = "OrigDate"
            .Width = 80
            .Alignment = HorizontalAlignment.Center
            .ReadOnly = True
        End With

        'add column styles to table
        With Grid2TableStyle.GridColumnStyles
            .AddRange(New DataGridColumnStyle() {Grid2ColStyle1, Grid2ColStyle2, Grid2ColStyle3, Grid2ColStyle4, Grid2ColStyle5})
        End With

        'add to table style
        DataGrid2.TableStyles.Add(Grid2TableStyle)

    End Sub

    'ComboBoxTimer Selected Index Changed - interval change
    Private Sub ComboBoxTimer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTimer.SelectedIndexChanged
        ' A newly chosen interval is applied to Timer1 and saved immediately through
        ' CalcTimerTime.
        Timertime = ComboBoxTimer.Text
        CalcTimerTime()
    End Sub

    Sub SetTimerOption()
        If MenuItemTimer.Checked = True Then    'Timer On
            Timertime = OptionVal(2)
            ' Runs only when the timer option is checked; SelectedText puts the saved interval
            ' text into the combo.
            ComboBoxTimer.SelectedText = Timertime
            CalcTimerTime()
        End If
    End Sub

    ''' <summary>
    ''' Maps the interval text to Timer1.Interval in milliseconds; for example, "1.5 Hours" is 1.5 ×
    ''' 60 × 60 × 1000 = 5400000. Text that matches no case leaves the interval unchanged, but that
    ''' text is still stored in OptionVal(2), written out and shown in the status bar.
    ''' </summary>
    Private Sub CalcTimerTime()
        Select Case Timertime
            Case "15 Minutes"
                Timer1.Interval = 900000
            Case "30 Minutes"
                Timer1.Interval = 1800000
            Case "45 Minutes"
                Timer1.Interval = 2700000
            Case "1 Hour"
                Timer1.Interval = 3600000
            Case "1.5 Hours"
                Timer1.Interval = 5400000
            Case "2 Hours"
                Timer1.Interval = 7200000
            Case "2.5 Hours"
                Timer1.Interval = 9000000
            Case "3 Hours"
                Timer1.Interval = 10800000
            Case "3.5 Hours"
                Timer1.Interval = 12600000
            Case "4 Hours"
                Timer1.Interval = 14400000
            Case "4.5 Hours"
                Timer1.Interval = 16200000
            Case "5 Hours"
                Timer1.Interval = 18000000
            Case "5.5 Hours"
                Timer1.Interval = 19800000
            Case "6 Hours"
                Timer1.Interval = 21600000
            Case "1 Minute"
                Timer1.Interval = 60000
            Case "5 Minutes"
                Timer1.Interval = 300000
        End Select

        OptionVal(2) = Timertime
        OptionsWriteToFile()
        StatBarPanel3.Text = "Prayer Interval is: " & Timertime

    End Sub

    ''' <summary>
    ''' frmPrefEdit changes OptionVal, and the values are written right after it closes. Colors are
    ''' applied now only when OptionVal(22) is "1"; turning them off just clears the check mark, and
    ''' colors already applied stay for this run.
    ''' </summary>
    Private Sub MenuItemPref_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPref.Click


        frmPrefEdit.ShowDialog()
        OptionsWriteToFile()

        'setup color for this run only if the user set it earlier to use color choices
        If OptionVal(22) = "1" Then
            ColorSetup()
            MenuItemPref.Checked = True
        Else
            MenuItemPref.Checked = False
        End If


    End Sub

    ''' <summary>
    ''' Reads three 3-digit numbers at fixed 1-based positions of txtRGBVal: characters 5-7, 9-11
    ''' and 13-15. If those characters are "010", "200" and "045", RVal, GVal and BVal become 10,
    ''' 200 and 45. Non-numeric text makes CInt throw, and values above 255 make the later
    ''' Color.FromArgb call throw.
    ''' </summary>
    Sub ConvertRGB()

        RVal = CInt(Mid(txtRGBVal, 5, 3))
        GVal = CInt(Mid(txtRGBVal, 9, 3))
        BVal = CInt(Mid(txtRGBVal, 13, 3))

    End Sub

    ''' <summary>
    ''' Each option slot holds one control's color string. txtRGBVal must be set before every
    ''' ConvertRGB call, because RVal, GVal and BVal are shared fields overwritten each time.
    ''' </summary>
    Private Sub ColorSetup()

        txtRGBVal = OptionVal(18)
        ConvertRGB()
        Me.BackColor = Color.FromArgb(255, RVal, GVal, BVal)

        txtRGBVal = OptionVal(3)
        ConvertRGB()
        Me.Sleep.BackColor = Color.FromArgb(255, RVal, GVal, BVal)

        txtRGBVal = OptionVal(4)
        ConvertRGB()
        Me.btnAddReq.BackColor = Color.FromArgb(255, RVal, GVal, BVal)

        txtRGBVal = OptionVal(0)
        ConvertRGB()
        Me.btnUpdate.BackColor = Color.FromArgb(255, RVal, GVal, BVal)

        txtRGBVal = OptionVal(6)
        ConvertRGB()
        Me.TxtBoxPraise.BackColor = Color.FromArgb(255, RVal, GVal, BVal)

        txtRGBVal = OptionVal(5)
        ConvertRGB()
        Me.TxtBoxAnswered.BackColor = Color.FromArgb(255, RVal, GVal, BVal)

        txtRGBVal = OptionVal(19)
        ConvertRGB()
        Me.TextBox1.BackColor = Color.FromArgb(255, RVal, GVal, BVal)

        ' The grids take their colors from GridColorSetup, and the refresh redraws both grids
        ' afterwards.
        GridColorSetup()
        DataGrid1.Refresh()
        DataGrid2.Refresh()

    End Sub

End Class
