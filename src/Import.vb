Public Class Import

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Lists each non-blank line of the chosen text file, checked.
    ''' </summary>
    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Dim sLine As String

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ChkListRequests.Items.Clear()
            Dim iFileNumber As Integer = FreeFile()
            FileOpen(iFileNumber, OpenFileDialog1.FileName, OpenMode.Input)
            Do While Not EOF(iFileNumber)
                sLine = Trim(LineInput(iFileNumber))
                If sLine <> "" Then
                    ChkListRequests.Items.Add(sLine, True)
                End If
            Loop
            FileClose(iFileNumber)
        End If
    End Sub

    ''' <summary>
    ''' Adds each checked line as a new request: not prayed, count 0, dated now, not a priority and
    ''' not answered (the table's defaults).
    ''' </summary>
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Dim sRequest As String
        Dim rNew As DataRow
        Dim iCount As Integer = ChkListRequests.CheckedItems.Count

        If iCount = 0 Then
            MsgBox("No prayer requests are checked to import.", MsgBoxStyle.Exclamation, "Import")
            Exit Sub
        End If

        DsRequests1.Clear()
        For Each sRequest In ChkListRequests.CheckedItems
            rNew = DsRequests1.Tables(0).NewRow
            rNew("Request") = sRequest
            rNew("ReqDate") = DateString
            rNew("LastDatePray") = DateString
            rNew("LastTimePray") = Microsoft.VisualBasic.Left(TimeString, 2) & Mid(TimeString, 4, 2)
            DsRequests1.Tables(0).Rows.Add(rNew)
        Next
        OleDbDataAdapter1.Update(DsRequests1)
        ChkListRequests.Items.Clear()

        MsgBox(iCount & " prayer requests were imported.", MsgBoxStyle.Information, "Import")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
