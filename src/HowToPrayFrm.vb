Public Class HowToPrayFrm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Hiding keeps the form reusable; with no control box, only this button dismisses it.
    ''' </summary>
    Private Sub btnHowToPray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHowToPray.Click
        Me.Hide()
    End Sub
End Class
