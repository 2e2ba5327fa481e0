' Builds a plain-text prayer report from tblRequest and tblAnswers, then reads it back and sends
' it to the printer. Each print menu handler calls UpdateLDP, sets SomethingToPrint to True and
' RequestPrint to 1, 2 or 3, then calls PrintNow. PrintNow runs BuildPrintJob, which checks row
' counts and either calls FileBuild to write ReqPrnt.txt under PCPray.CurrentDir or clears
' SomethingToPrint. PrintNow then loads that file into RichTextBox1, copies its text to
' StringToPrint, shows PrintDialog1 and deletes the file. RequestPrint and SomethingToPrint are
' form-level state shared by all of these methods, so they must be set before PrintNow is called.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Printing


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the report through file number 1 using the Visual Basic runtime file functions.
    ''' RequestPrint picks the layout: 1 lists every current request and then every answered one, 2
    ''' lists only tblRequest and 3 lists only tblAnswers. TextBox3 serves as a scratch buffer for
    ''' each composed line, so after a run its visible text is the last such line written.
    ''' </summary>
    Private Sub FileBuild()

        Dim RequestNum As Integer
        Dim CountRow As DataRow
        Dim CountRowAns As DataRow

        ' RequestNum is not reset between the two loops of mode 1, so numbering runs on. With 3
        ' requests and 2 answers, the answers print as Request 4 and Request 5.
        RequestNum = 1

        ' OpenMode.Output creates ReqPrnt.txt or overwrites an earlier copy, and file number 1
        ' stays open until the FileClose at the end of this method.
        FileOpen(1, PCPray.CurrentDir & "\ReqPrnt.txt", OpenMode.Output)

        '****************************FILE BUILD STARTS HERE*********************************************
        PrintLine(1, TAB(52), "PC Prayer Reminder")

        If RequestPrint = 1 Then
            PrintLine(1, TAB(35), "All Requests (Requests and Answered)")
            PrintLine(1, " ")
            TextBox3.Text = "Date of Report: " & Now
            PrintLine(1, TextBox3.Text)

            For Each CountRow In tblRequest.Rows
                PrintLine(1, " ")
                PrintLine(1, "_____________________________________________________________________")
                TextBox3.Text = "Request " & RequestNum & ": " & CountRow("Request")
                PrintLine(1, TextBox3.Text)
                ' A DBNull memo is printed as the word None instead of an empty value.
                If IsDBNull(CountRow("ReqMemo")) Then
                    TextBox3.Text = "Extended Prayer Request Information: None"
                Else
                    TextBox3.Text = "Extended Prayer Request Information: " & CountRow("ReqMemo")
                End If
                PrintLine(1, TextBox3.Text)
                PrintLine(1, "Topic: ", CountRow("Topic"))
                PrintLine(1, " ")
                PrintLine(1, "Request Date   Priority     Last Prayed    Count")
                PrintLine(1, " ")

                Dim sPriority As String

                ' Priority is evaluated as a Boolean condition and written as the literal text
                ' True or False.
                If CountRow("Priority") Then
                    sPriority = "True"
                Else
                    sPriority = "False"
                End If
                ' TAB(n) moves the output to column n so each value sits under its heading in the
                ' header line above. The header text and these column numbers must be changed
                ' together. Mode 2 uses columns 20, 33 and 49 for the same fields.
                PrintLine(1, " ", CountRow("ReqDate"), TAB(19), sPriority, TAB(32), CountRow("LastDatePray"), TAB(48), CountRow("PCount"))

                PrintLine(1, " ")
                RequestNum = RequestNum + 1
            Next


            For Each CountRowAns In tblAnswers.Rows
                PrintLine(1, " ")
                PrintLine(1, "_____________________________________________________________________")
                TextBox3.Text = "Request " & RequestNum & ": " & CountRowAns("Request")
                PrintLine(1, TextBox3.Text)
                If IsDBNull(CountRowAns("ReqMemo")) Then
                    TextBox3.Text = "Extended Prayer Request Information: None"
                Else
                    TextBox3.Text = "Extended Prayer Request Information: " & CountRowAns("ReqMemo")
                End If
                PrintLine(1, TextBox3.Text)
                PrintLine(1, "Topic: ", CountRowAns("Topic"))
                PrintLine(1, " ")
                PrintLine(1, "Answer Date    Original Date     Count     Answered")
                PrintLine(1, " ")

                ' The last column is always the text True because every row here comes from
                ' tblAnswers. The header above says Original Date, while mode 3 labels the same
                ' field Request Date.
                PrintLine(1, " ", CountRowAns("AnswerDate"), TAB(19), CountRowAns("OrigDate"), TAB(39), CountRowAns("PCount"), TAB(53), "True")
                PrintLine(1, " ")
                RequestNum = RequestNum + 1
            Next
        ElseIf RequestPrint = 2 Then
            PrintLine(1, TAB(48), "Current Prayer Requests")
            PrintLine(1, " ")
            TextBox3.Text = "Date of Report: " & Now
            PrintLine(1, TextBox3.Text)

            For Each CountRow In tblRequest.Rows
                PrintLine(1, " ")
                PrintLine(1, "_____________________________________________________________________")
                TextBox3.Text = "Request " & RequestNum & ": " & CountRow("Request")
                PrintLine(1, TextBox3.Text)
                If IsDBNull(CountRow("ReqMemo")) Then
                    TextBox3.Text = "Extended Prayer Request Information: None"
                Else
                    TextBox3.Text = "Extended Prayer Request Information: " & CountRow("ReqMemo")
                End If
                PrintLine(1, TextBox3.Text)
                PrintLine(1, "Topic: ", CountRow("Topic"))
                PrintLine(1, " ")
                PrintLine(1, "Request Date   Priority     Last Prayed    Count")
                PrintLine(1, " ")

                Dim sPriority As String

                If CountRow("Priority") Then
                    sPriority = "True"
                Else
                    sPriority = "False"
                End If
                PrintLine(1, " ", CountRow("ReqDate"), TAB(20), sPriority, TAB(33), CountRow("LastDatePray"), TAB(49), CountRow("PCount"))
                PrintLine(1, " ")
                RequestNum = RequestNum + 1
            Next
        ElseIf RequestPrint = 3 Then
            PrintLine(1, TAB(50), "My Answered Prayers")
            PrintLine(1, " ")
            TextBox3.Text = "Date of Report: " & Now
            PrintLine(1, TextBox3.Text)

            For Each CountRowAns In tblAnswers.Rows
                PrintLine(1, " ")
                PrintLine(1, "_____________________________________________________________________")
                TextBox3.Text = "Request " & RequestNum & ": " & CountRowAns("Request")
                PrintLine(1, TextBox3.Text)
                If IsDBNull(CountRowAns("ReqMemo")) Then
                    TextBox3.Text = "Extended Prayer Request Information: None"
                Else
                    TextBox3.Text = "Extended Prayer Request Information: " & CountRowAns("ReqMemo")
                End If
                PrintLine(1, TextBox3.Text)
                PrintLine(1, "Topic: ", CountRowAns("Topic"))
                PrintLine(1, " ")
                PrintLine(1, "Answer Date     Request Date     Count     Answered")
                PrintLine(1, " ")


                PrintLine(1, " ", CountRowAns("AnswerDate"), TAB(20), CountRowAns("OrigDate"), TAB(39), CountRowAns("PCount"), TAB(53), "True")
                PrintLine(1, " ")
                RequestNum = RequestNum + 1
            Next
        Else
            ' The file is still closed after this message, so it holds only the title line.
            MessageBox.Show("You have not Selected a Report Type")
        End If
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Runs the build, then reads the file back as plain text into RichTextBox1. The text is
    ''' printed only if the user confirms the dialog.
    ''' </summary>
    Private Sub PrintNow()
        BuildPrintJob()
        ' BuildPrintJob clears this flag only when the chosen tables are empty. For an
        ' unrecognised RequestPrint the flag keeps the True value set by the handler.
        If SomethingToPrint Then

            Try
                Dim fsFileStream As FileStream

                ' FileMode.Open requires the file to exist. If the open or load fails, the first
                ' Catch shows the reason and returns before any printing.
                fsFileStream = New FileStream(PCPray.CurrentDir & "\ReqPrnt.txt", FileMode.Open)

                RichTextBox1.LoadFile(fsFileStream, RichTextBoxStreamType.PlainText)

                fsFileStream.Close()

                StringToPrint = RichTextBox1.Text


            Catch ex As Exception
                MessageBox.Show("The report could not be read: " & ex.Message)
                Exit Sub
            End Try

            Try
                ' Assigning PrintPageSettings before the dialog makes the dialog start from those
                ' page settings.
                PrintDocument1.DefaultPageSettings = PrintPageSettings
                StringToPrint = RichTextBox1.Text
                PrintDialog1.Document = PrintDocument1
                If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    PrintDocument1.Print()
                End If
                ' Kill runs whether the user chose OK or Cancel, so every print request rebuilds
                ' the file from the current tables. A failure here is reported with the same
                ' printer message as a failed Print.
                Kill(PCPray.CurrentDir & "\ReqPrnt.txt")
            Catch ex As Exception
                MessageBox.Show("There is a Printing error, Please check your printer")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Guards FileBuild so an empty report is never written. Mode 1 needs both tables to be
    ''' non-empty: with 5 requests and 0 answers, only the notification appears.
    ''' </summary>
    Private Sub BuildPrintJob()

        Dim tempReq As Integer
        Dim tempAns As Integer

        tempReq = tblRequest.Rows.Count
        tempAns = tblAnswers.Rows.Count


        If RequestPrint = 1 Then
            If tempReq > 0 And tempAns > 0 Then
                FileBuild()
            Else
                MsgBox("Either there are no Prayer Requests or Answered Prayers to Print", MsgBoxStyle.Information, "PC Pray Printer Notification")
                SomethingToPrint = False
                Exit Sub
            End If
        ElseIf RequestPrint = 2 Then
            If tempReq > 0 Then
                FileBuild()
            Else
                MsgBox("There are no Prayer Requests to Print", MsgBoxStyle.Information, "PC Pray Printer Notification")
                SomethingToPrint = False
                Exit Sub
            End If
        ElseIf RequestPrint = 3 Then
            If tempAns > 0 Then
                FileBuild()
            Else
                MsgBox("There are no Answered Prayers to Print", MsgBoxStyle.Information, "PC Pray Printer Notification")
                SomethingToPrint = False
                Exit Sub
            End If
        Else
            ' Unlike the empty-table branches, this branch leaves SomethingToPrint unchanged.
            MessageBox.Show("There is a printing problem.  Please try your selection again", "PC Pray Printer Notification", MessageBoxButtons.OK)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Each print handler follows the same order: UpdateLDP, reset SomethingToPrint, choose the
    ''' mode, then PrintNow. Resetting the flag to True is needed because BuildPrintJob only ever
    ''' sets it to False, so an earlier empty result would otherwise block later prints.
    ''' </summary>
    Private Sub MenuItemPrntAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPrntAll.Click

        UpdateLDP()
        SomethingToPrint = True
        RequestPrint = 1
        PrintNow()

    End Sub
    Private Sub MenuItemPrntReq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPrntReq.Click

        UpdateLDP()
        SomethingToPrint = True
        RequestPrint = 2
        PrintNow()

    End Sub

    Private Sub MenuItemPrntAns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPrntAns.Click

        UpdateLDP()
        SomethingToPrint = True
        RequestPrint = 3
        PrintNow()

    End Sub
End Class
