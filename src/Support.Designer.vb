Partial Class Support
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
    Friend WithEvents RTxtBoxSupport As System.Windows.Forms.RichTextBox
    Friend WithEvents btnSupport As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RTxtBoxSupport = New System.Windows.Forms.RichTextBox()
        Me.btnSupport = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(376, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Support"
        '
        'RTxtBoxSupport
        '
        Me.RTxtBoxSupport.Location = New System.Drawing.Point(16, 48)
        Me.RTxtBoxSupport.Name = "RTxtBoxSupport"
        Me.RTxtBoxSupport.ReadOnly = True
        Me.RTxtBoxSupport.Size = New System.Drawing.Size(376, 200)
        Me.RTxtBoxSupport.TabIndex = 1
        Me.RTxtBoxSupport.Text = "PC Prayer Reminder is given freely and supported by the prayers and help of its users." & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(10) & _
        "For help with the program, news of updates, or to tell us how God has answered your prayers, visit the PC Prayer Reminder website: www.reminder.example" & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(10) & _
        "Please pray for this ministry and for all who use PC Prayer Reminder."
        '
        'btnSupport
        '
        Me.btnSupport.Location = New System.Drawing.Point(168, 264)
        Me.btnSupport.Name = "btnSupport"
        Me.btnSupport.TabIndex = 2
        Me.btnSupport.Text = "OK"
        '
        'Support
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(408, 304)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnSupport)
        Me.Controls.Add(Me.RTxtBoxSupport)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Support"
        Me.Text = "Support"
        Me.ResumeLayout(False)

    End Sub

End Class
