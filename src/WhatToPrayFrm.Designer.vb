Partial Class WhatToPrayFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RTxtBoxKnowGod As System.Windows.Forms.RichTextBox
    Friend WithEvents btnKnowGod As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RTxtBoxKnowGod = New System.Windows.Forms.RichTextBox()
        Me.btnKnowGod = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(376, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Know God"
        '
        'RTxtBoxKnowGod
        '
        Me.RTxtBoxKnowGod.Location = New System.Drawing.Point(16, 48)
        Me.RTxtBoxKnowGod.Name = "RTxtBoxKnowGod"
        Me.RTxtBoxKnowGod.ReadOnly = True
        Me.RTxtBoxKnowGod.Size = New System.Drawing.Size(376, 200)
        Me.RTxtBoxKnowGod.TabIndex = 1
        Me.RTxtBoxKnowGod.Text = "• God loves you and made you to know Him (John 3:16)." & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(10) & _
        "• Sin separates us from God, and we cannot bridge that gap ourselves (Romans 3:23)." & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(10) & _
        "• Jesus died for our sins and rose again, so that we can be forgiven and made new (Romans 5:8; 1 Corinthians 15:3-4)." & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(10) & _
        "• You can know God by turning to Him and trusting Jesus as your Savior (John 1:12). Tell God so in your own words; He hears every sincere prayer."
        '
        'btnKnowGod
        '
        Me.btnKnowGod.Location = New System.Drawing.Point(168, 264)
        Me.btnKnowGod.Name = "btnKnowGod"
        Me.btnKnowGod.TabIndex = 2
        Me.btnKnowGod.Text = "OK"
        '
        'WhatToPrayFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(408, 304)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnKnowGod)
        Me.Controls.Add(Me.RTxtBoxKnowGod)
        Me.Controls.Add(Me.Label1)
        Me.Name = "WhatToPrayFrm"
        Me.Text = "Know God"
        Me.ResumeLayout(False)

    End Sub

End Class
