Public Class About

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set the focus to Close button
        Me.Aboutbtn.Focus()
    End Sub

    Private Sub Aboutbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aboutbtn.Click
        ' Hides rather than closes, so the instance survives for reuse; with the title-bar control
        ' box turned off, this button is how users dismiss the window.
        Me.Hide()
    End Sub

    Private Sub Licbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Licbtn.Click
        PCPray.frmLicense.Show()
    End Sub

    Private Sub Supbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Supbtn.Click
        PCPray.frmSupport.Show()
    End Sub
End Class
