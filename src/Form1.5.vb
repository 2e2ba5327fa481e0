Option Strict Off
Option Explicit On
Imports System.IO.StringWriter
Imports System.Net.Mail
Imports System.Data.OleDb
Imports Microsoft.Win32


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Member Variables "

#End Region

#Region " User Written Subroutines "

    Private Sub GridColorSetup()
        Dim ColorString As String

        ColorString = OptionVal(11)  'get the high priority color option
        ' Each color value is read as four comma-separated, zero-padded three-digit fields, and
        ' the first field is skipped. For example, 255,192,228,245 gives 192, 228 and 245. A field
        ' that is not numeric makes CInt throw.
        DG1Red1 = CInt(Mid$(ColorString, 5, 3))
        DG1Green1 = CInt(Mid$(ColorString, 9, 3))
        DG1Blue1 = CInt(Mid$(ColorString, 13, 3))

        ColorString = OptionVal(12)  'get the alternate backgroundcolor option
        DG1RedAlt = CInt(Mid$(ColorString, 5, 3))
        DG1GreenAlt = CInt(Mid$(ColorString, 9, 3))
        DG1BlueAlt = CInt(Mid$(ColorString, 13, 3))

        If OptionVal(17) = "1" Then
            DGGridLine = True
        Else
            DGGridLine = False
        End If
    End Sub

    Private Sub UpdateLDP()
        'This function updates The "Last Date Prayed", increments "Person Prayed", and moves answers
        Dim DRow As DataRow, DRow2 As DataRow
        Dim ARow As DataRow
        With DataGrid1
            ' Moving the current cell ends any edit in progress, and ending the current row's edit
            ' saves it even when the cell stays in that row, so a box ticked just before this call
            ' reaches the row before it is read.
            .CurrentCell = New DataGridCell(0, -1)
        End With
        BindingContext(DataViewReq).EndCurrentEdit()

        'Get all the checked prayer requests
        For Each DRow In tblRequest.Rows
            ' Reading a field of a deleted row throws, so rows already marked deleted are skipped.
            If DRow.RowState <> DataRowState.Deleted Then
                If DRow("PrayChk") Then
                    DRow("PCount") = CInt(DRow("PCount")) + 1
                    DRow("LastDatePray") = DateString
                    ' TimeString is HH:mm:ss, so 14:05:09 is stored as 1405.
                    DRow("LastTimePray") = Microsoft.VisualBasic.Left(TimeString, 2) & Mid$(TimeString, 4, 2)
                    DRow("PrayChk") = False
                    IPrayed += 1
                    FillStatBar()
                End If
            End If
        Next

        ' Update accepts the changes, which drops deleted rows. Fill then reloads, so the loop
        ' below sees only current rows and needs no deleted-state check.
        OleDbDataAdapter1.Update(DsRequests1)  'update the request database with this data
        OleDbDataAdapter1.Fill(DsRequests1)

        'Now get the answered ones and move them to answers database

        ' Rows loaded by Fill are unchanged, so Delete only marks them. The collection being
        ' enumerated keeps its size.
        For Each DRow2 In tblRequest.Rows
            If DRow2("Answered") Then
                ARow = dsAnswers.Tables(0).NewRow
                ARow("Request") = DRow2("Request")
                ' The answer date is the last date prayed, not the date the row is moved.
                ARow("AnswerDate") = DRow2("LastDatePray")
                ARow("Topic") = DRow2("Topic")
                ARow("PCount") = DRow2("PCount")
                ARow("OrigDate") = DRow2("ReqDate")
                ARow("ReqMemo") = DRow2("ReqMemo")
                dsAnswers.Tables(0).Rows.Add(ARow)
                DRow2.Delete()
            End If
        Next

        ' The request deletions are saved before the answer rows. If the second Update fails, the
        ' moved rows exist only in memory.
        OleDbDataAdapter1.Update(DsRequests1)
        OleDbDataAdapter4.Update(Answered1)

    End Sub

    ''' <summary>
    ''' Hiding the icon before disposing it removes it from the tray at once.
    ''' </summary>
    Private Sub DisposeofIcon()
        NotifyIcon1.Visible = False
        NotifyIcon1.Dispose()

    End Sub
#End Region

#Region " Event Subroutines Forms "
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        UpdateLDP()
        OleDbDataAdapter1.Update(DsRequests1)
        OleDbDataAdapter4.Update(Answered1)
        ' The grid is repainted so the new counts and dates show: Mono's grid repaints a row
        ' changed in code only while that row is being edited.
        DataGrid1.Refresh()
    End Sub

    Private Sub MenuItemExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemExport.Click
        frmExport.ShowDialog()
    End Sub
    Private Sub MenuItemMailSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMailSetup.Click
        frmMailSetup.ShowDialog()
    End Sub

    Private Sub MenuItemImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemImport.Click
        ' Ticked requests are saved before the dataset is cleared and refilled after the import.
        UpdateLDP()
        frmImport.ShowDialog()
        dsRequest.Clear()
        OleDbDataAdapter1.Fill(DsRequests1)
        DataGrid1.Refresh()

    End Sub

    Private Sub NotifyIcon1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        Me.Show()
        ' The timer only runs while the form is hidden in the tray.
        Timer1.Stop()
    End Sub
    Private Sub CleanupOnClose()
        'kill the database connections
        OleDbConnection1.Close()

    End Sub
    Private Sub DataViewAns_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DataViewAns.ListChanged
        FillStatBar()
    End Sub

    Private Sub DataViewReq_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DataViewReq.ListChanged
        FillStatBar()
    End Sub

    Private Sub MenuItemStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemStart.Click
        If MenuItemStart.Checked Then
            MenuItemStart.Checked = False
            ' The start-mode choice is written to the options file immediately, so it holds on the
            ' next launch.
            OptionVal(21) = "0"
        Else
            MenuItemStart.Checked = True
            OptionVal(21) = "1"
        End If
        Call OptionsWriteToFile()

    End Sub

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        MyScrnWidth = Screen.GetWorkingArea(Me).Width
        MyScrnHeight = Screen.GetWorkingArea(Me).Height
        ' Activated fires every time the form regains focus, and FormShow limits the hide-to-tray
        ' step to the first activation.
        If FormShow = 0 Then  'dont let it activate twice
            FormShow = FormShow + 1
            ' An unchecked start mode means the program starts hidden in the tray.
            If MenuItemStart.Checked = False Then
                If MenuItemTimer.Checked = True Then
                    Timer1.Start()
                End If
                Me.Hide()
                Call GetBulletReq()
            End If

        End If
    End Sub

    Private Sub OptionsWriteToFile()
        Dim ofile As Integer
        Dim i As Integer

        ofile = FreeFile()
        ' Output mode truncates the file, so every option must be written again.
        FileOpen(ofile, CurrentDir & "\Options.ini", OpenMode.Output, OpenAccess.Write)
        ' The loop writes 24 entries, one per line written by BuildOptions. Each label must
        ' already end with its padding and the equals sign, because the value is appended
        ' directly.
        For i = 0 To 23
            PrintLine(ofile, OptionLabels(i) & OptionVal(i))
        Next
        FileClose(ofile)
    End Sub

    Private Sub BuildOptions()
        Dim ofile As Integer

        ofile = FreeFile()

        ' This replaces any existing file with the defaults. The line order fixes the OptionVal
        ' indexes used elsewhere, for example 11, 12, 17 and 21.
        FileOpen(ofile, CurrentDir & "\Options.ini", OpenMode.Output, OpenAccess.Write)
        PrintLine(ofile, "ExportBtn          =255,192,192,192")
        PrintLine(ofile, "PriorityText       =255,000,000,000")
        PrintLine(ofile, "TimerTime          =1 Minute")
        PrintLine(ofile, "SleepBtn           =255,192,192,192")
        PrintLine(ofile, "AddReqBtn          =255,192,192,192")
        PrintLine(ofile, "TxtBoxAns          =255,255,255,128")
        PrintLine(ofile, "TxtBoxPraise       =255,255,255,128")
        PrintLine(ofile, "TxtBoxFontName     =NOTHING")
        PrintLine(ofile, "TxtBoxSize         =NOTHING")
        PrintLine(ofile, "TxtBoxForeColor    =255,255,255,255")
        PrintLine(ofile, "DGridsBackground   =255,255,255,255")
        PrintLine(ofile, "DGridVBackColor    =255,255,255,255")
        PrintLine(ofile, "DGridAltBackColor  =255,192,228,245")
        PrintLine(ofile, "DGridCaptionBack   =255,192,192,255")
        PrintLine(ofile, "DGridCaptionFore   =255,255,255,255")
        PrintLine(ofile, "DGridFontName      =NOTHING")
        PrintLine(ofile, "DGridFontSize      =NOTHING")
        PrintLine(ofile, "ReqGridLines       =0")
        PrintLine(ofile, "MainFormColor      =255,224,224,224")
        PrintLine(ofile, "ReqMemoColor       =255,255,255,255")
        PrintLine(ofile, "TimerOn            =1")
        PrintLine(ofile, "StartMode          =1")
        PrintLine(ofile, "UseCustom          =0")
        PrintLine(ofile, "RunAtStartup       =0")
        FileClose(ofile)
    End Sub

    ''' <summary>
    ''' Reads the 24 lines of Options.ini, first writing the defaults when there is none. Each line
    ''' is split after its first "=": the label with its padding and the "=" goes to OptionLabels,
    ''' the rest to OptionVal, so OptionsWriteToFile writes the same lines back.
    ''' </summary>
    Private Sub LoadOptions()
        Dim ofile As Integer
        Dim i As Integer
        Dim line1 As String

        If Dir(CurrentDir & "\Options.ini") = "" Then
            BuildOptions()
        End If

        ofile = FreeFile()
        FileOpen(ofile, CurrentDir & "\Options.ini", OpenMode.Input)
        For i = 0 To 23
            line1 = LineInput(ofile)
            OptionLabels(i) = Microsoft.VisualBasic.Left(line1, InStr(line1, "="))
            OptionVal(i) = Mid(line1, InStr(line1, "=") + 1)
        Next
        FileClose(ofile)
    End Sub

    Private Sub Form1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        'assure we have the proper directory set after all the crystal report calls
        ChDir(CurrentDir)
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        frmNoteables.Show()  'To show the notes form.
    End Sub

    Private Sub MenuItemHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemHelp.Click
        frmAbout.Show()
    End Sub

    Private Sub MenuItemSort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemSort.Click
        ' Higher priority comes first, and within a priority the requests prayed longest ago come
        ' first.
        DataViewReq.Sort = "Priority DESC, LastDatePray, LastTimePray"
        DataViewAns.Sort = "AnswerDate ASC"

    End Sub

    Private Sub MenuItemPCPray_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemPCPray.Click
        frmAbout.Show()
    End Sub

    Private Sub MenuItemWeb_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemWeb.Click
        System.Diagnostics.Process.Start("http://www.prayerlist.example")
    End Sub


    ''' <summary>
    ''' StringToPrint is consumed page by page across calls, so it must hold the full text before
    ''' printing starts.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim linesFilled As Integer
        Dim charsFitted As Integer
        Dim drawRect As RectangleF
        Dim measureRect As SizeF
        Dim fmt As New StringFormat()
        Dim printText As String

        ' Compute the area the text will occupy.
        drawRect = New RectangleF(e.MarginBounds.Left, _
        e.MarginBounds.Top, _
        e.MarginBounds.Width, _
        e.MarginBounds.Height)

        ' Compute the maximum area occupied by the text.
        measureRect = New SizeF(e.MarginBounds.Width, _
        e.MarginBounds.Height - _
        PrintFont.GetHeight(e.Graphics))

        ' Trim at the end of the display rectangle.
        fmt.Trimming = StringTrimming.Word

        ' Compute the portion of the text that fits within 
        ' the specified area.
        e.Graphics.MeasureString(StringToPrint, _
        PrintFont, _
        measureRect, _
        fmt, _
        charsFitted, _
        linesFilled)

        ' Isolate the substring to print.
        printText = StringToPrint.Substring(0, charsFitted)

        ' Print the text.
        e.Graphics.DrawString(printText, PrintFont, _
        Brushes.Black, drawRect, fmt)

        ' Set up to print the next page if text remains.
        If (charsFitted < StringToPrint.Length) Then
            ' The remaining text carries over to the next page, whose size is measured again on
            ' the next call.
            StringToPrint = StringToPrint.Substring(charsFitted)
            e.HasMorePages = True
        Else
            e.HasMorePages = False

            ' Reset the text for another print command
            StringToPrint = RichTextBox1.Text
        End If

    End Sub

#End Region

End Class
