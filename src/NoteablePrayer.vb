Public Class NoteablePrayer
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub btnHowToPray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHowToPray.Click
        ' Hides rather than closes, so this form instance can be shown again.
        Me.Hide()
    End Sub
End Class
