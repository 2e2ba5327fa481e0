''' <summary>
''' Shows a praise help window whose only action, its button, hides it, so the one shared frmPraise
''' instance in PCPray can be shown again.
''' </summary>
Public Class PraiseHelpFrm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Private Sub PraiseHelpFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnPraise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPraise.Click
        ' Hiding rather than closing keeps this form from being disposed.
        Me.Hide()
    End Sub

    Private Sub RTxtBoxPraise_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTxtBoxPraise.TextChanged

    End Sub

End Class
