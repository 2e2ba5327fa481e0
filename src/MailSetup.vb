''' <summary>
''' Edits six mail settings kept one per line in PCMail.ini under CurrentDir. On load the form
''' writes defaults if the file is missing, then reads its lines into the boxes in a fixed order.
''' Save rewrites all six lines in that same order and closes the form, while Cancel closes it
''' without writing. Line position is the only link between a field and the file, so the reader, the
''' saver and the default writer must change together.
''' </summary>
Public Class MailSetup
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#Region "Sub Procedures"
    Private Sub MailSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Dir returns an empty string when no file matches, so on a first run the defaults are
        ' written before the read below.
        If Dir(CurrentDir & "\PCMail.ini") = "" Then
            CreatePCMailFile()
        End If

        Dim iFileNumber As Integer = FreeFile()
        FileOpen(iFileNumber, CurrentDir & "\PCMail.ini", OpenMode.Input)

        ' An empty file leaves the boxes as designed. Otherwise the file is expected to hold at
        ' least six lines, one per LineInput.
        If Not EOF(iFileNumber) Then

            TxtBoxSMTP.Text = LineInput(iFileNumber)
            TxtBoxAddr.Text = LineInput(iFileNumber)
            TxtBoxSubject.Text = LineInput(iFileNumber)
            RTxtBoxLine1.Text = LineInput(iFileNumber)
            RTxtBoxLine2.Text = LineInput(iFileNumber)
            TxtBoxClose.Text = LineInput(iFileNumber)

        End If
        FileClose(iFileNumber)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim iFileNumber As Integer = FreeFile()
        ' Output mode replaces the whole file. The boxes that can hold line breaks have their
        ' lines joined with spaces, so each field stays on one line for the next load.
        FileOpen(iFileNumber, CurrentDir & "\PCMail.ini", OpenMode.Output)

        PrintLine(iFileNumber, TxtBoxSMTP.Text)
        PrintLine(iFileNumber, TxtBoxAddr.Text)
        PrintLine(iFileNumber, Join(TxtBoxSubject.Lines, " "))
        PrintLine(iFileNumber, Join(RTxtBoxLine1.Lines, " "))
        PrintLine(iFileNumber, Join(RTxtBoxLine2.Lines, " "))
        PrintLine(iFileNumber, TxtBoxClose.Text)

        FileClose(iFileNumber)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
#End Region

#Region "Function Procedures"

    ''' <summary>
    ''' Writes the same six-line layout as btnSave, with placeholders for the server, address and
    ''' closing.
    ''' </summary>
    Private Sub CreatePCMailFile()

        Dim iFileNumber As Integer = FreeFile()
        FileOpen(iFileNumber, CurrentDir & "\PCMail.ini", OpenMode.Output)

        PrintLine(iFileNumber, "Not Configured")
        PrintLine(iFileNumber, "Not Configured")
        PrintLine(iFileNumber, "Prayer Reqeusts from:")
        PrintLine(iFileNumber, "I would like to ask you to pray for these prayer requests")
        PrintLine(iFileNumber, "I hope you have the opportunity to pray for these prayer requests.")
        PrintLine(iFileNumber, "Not Configured")
        FileClose(iFileNumber)

    End Sub
#End Region

End Class
