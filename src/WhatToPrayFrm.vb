Public Class WhatToPrayFrm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub btnKnowGod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKnowGod.Click
        ' Hides rather than closes, so the shared instance in PCPray can be shown again.
        Me.Hide()
    End Sub
End Class
