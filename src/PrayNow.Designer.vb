Partial Class PrayNow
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
    Friend WithEvents TxtBoxRequest As System.Windows.Forms.TextBox
    Friend WithEvents btnPrayed As System.Windows.Forms.Button
    Friend WithEvents btnPrayNow As System.Windows.Forms.Button
    Friend WithEvents btnLater As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtBoxRequest = New System.Windows.Forms.TextBox()
        Me.btnPrayed = New System.Windows.Forms.Button()
        Me.btnPrayNow = New System.Windows.Forms.Button()
        Me.btnLater = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please take a moment to pray for:"
        '
        'TxtBoxRequest
        '
        Me.TxtBoxRequest.Location = New System.Drawing.Point(16, 40)
        Me.TxtBoxRequest.Multiline = True
        Me.TxtBoxRequest.Name = "TxtBoxRequest"
        Me.TxtBoxRequest.ReadOnly = True
        Me.TxtBoxRequest.Size = New System.Drawing.Size(360, 64)
        Me.TxtBoxRequest.TabIndex = 1
        '
        'btnPrayed
        '
        Me.btnPrayed.Location = New System.Drawing.Point(16, 120)
        Me.btnPrayed.Name = "btnPrayed"
        Me.btnPrayed.Size = New System.Drawing.Size(104, 32)
        Me.btnPrayed.TabIndex = 2
        Me.btnPrayed.Text = "I Prayed"
        '
        'btnPrayNow
        '
        Me.btnPrayNow.Location = New System.Drawing.Point(144, 120)
        Me.btnPrayNow.Name = "btnPrayNow"
        Me.btnPrayNow.Size = New System.Drawing.Size(104, 32)
        Me.btnPrayNow.TabIndex = 3
        Me.btnPrayNow.Text = "Pray Now"
        '
        'btnLater
        '
        Me.btnLater.Location = New System.Drawing.Point(272, 120)
        Me.btnLater.Name = "btnLater"
        Me.btnLater.Size = New System.Drawing.Size(104, 32)
        Me.btnLater.TabIndex = 4
        Me.btnLater.Text = "Later"
        '
        'PrayNow
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(392, 168)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnLater)
        Me.Controls.Add(Me.btnPrayNow)
        Me.Controls.Add(Me.btnPrayed)
        Me.Controls.Add(Me.TxtBoxRequest)
        Me.Controls.Add(Me.Label1)
        Me.Name = "PrayNow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Time To Pray"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
