''' <summary>
''' Displays a form whose button takes focus on load, and hides the form when that button is
''' clicked.
''' </summary>
Public Class LicenseForm

#Region "Form Custom Code"
    Private Sub LicenseForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Licensebtn.Focus()
    End Sub

    Private Sub Licensebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Licensebtn.Click
        ' Hiding, unlike closing, leaves the form instance undisposed, so it can be shown again.
        Me.Hide()
    End Sub

#End Region

End Class
