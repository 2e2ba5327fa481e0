Public Class PrayNow

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The form is shown again on every timer tick, so each showing starts with no answer and the
    ''' request just picked into BulletReq.
    ''' </summary>
    Private Sub PrayNow_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            PrayNowResult = 0
            BulletYes = 0
            TxtBoxRequest.Text = BulletReq
        End If
    End Sub

    ''' <summary>
    ''' Setting DialogResult ends ShowDialog and hides the form, which is kept for the next tick.
    ''' </summary>
    Private Sub btnPrayed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrayed.Click
        BulletYes = 1
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnPrayNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrayNow.Click
        PrayNowResult = 1
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnLater_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLater.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
