''' <summary>
''' Collects one new request and hands it back through variables outside the class. Topics come on
''' Load from column 0 of TopicAdd1; each time the form is shown its boxes clear and AddReqReturn
''' drops to 0. Add copies the four inputs, sets AddReqReturn to 1 and ends the dialog with OK.
''' </summary>
Public Class AddRequest1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub AddRequest1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rTopic As DataRow

        ' Load runs only once per form instance, so the topic list isn't refreshed on later
        ' showings.
        OleDbDataAdapter1.Fill(TopicAdd1)
        For Each rTopic In TopicAdd1.Tables(0).Rows
            ComboBoxTopic.Items.Add(rTopic.Item(0))
        Next
    End Sub

    ''' <summary>
    ''' Each showing starts empty and reports nothing added until Add succeeds.
    ''' </summary>
    Private Sub AddRequest1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            AddReqReturn = 0
            TxtBoxRequest.Text = ""
            TxtBoxMemo.Text = ""
            ComboBoxTopic.Text = ""
            ChkBoxPriority.Checked = False
            TxtBoxRequest.Focus()
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Trim rejects a request of only spaces; the form stays open and AddReqReturn stays 0.
        If Trim(TxtBoxRequest.Text) = "" Then
            MsgBox("Please type the prayer request before you add it.", MsgBoxStyle.Exclamation, "Add Request")
            Exit Sub
        End If

        NewRequest = TxtBoxRequest.Text
        NewMemo = TxtBoxMemo.Text
        NewTopic = ComboBoxTopic.Text
        NewPriority = ChkBoxPriority.Checked
        AddReqReturn = 1
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
