Public Class Support

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub btnSupport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSupport.Click
        ' Hides rather than closes, so the shared instance in PCPray can be shown again.
        Me.Hide()
    End Sub
End Class
