Partial Class MailSetup
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ' Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtBoxAddr As System.Windows.Forms.TextBox
    Friend WithEvents TxtBoxSubject As System.Windows.Forms.TextBox
    Friend WithEvents TxtBoxSMTP As System.Windows.Forms.TextBox
    Friend WithEvents RTxtBoxLine1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RTxtBoxLine2 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents TxtBoxClose As System.Windows.Forms.TextBox

    Private components As System.ComponentModel.IContainer

    ' Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MailSetup))
        Me.TxtBoxAddr = New System.Windows.Forms.TextBox
        Me.TxtBoxSubject = New System.Windows.Forms.TextBox
        Me.TxtBoxSMTP = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.RTxtBoxLine1 = New System.Windows.Forms.RichTextBox
        Me.RTxtBoxLine2 = New System.Windows.Forms.RichTextBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.TxtBoxClose = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'TxtBoxAddr
        '
        Me.TxtBoxAddr.Location = New System.Drawing.Point(256, 64)
        Me.TxtBoxAddr.Name = "TxtBoxAddr"
        Me.TxtBoxAddr.Size = New System.Drawing.Size(312, 20)
        Me.TxtBoxAddr.TabIndex = 0
        Me.TxtBoxAddr.Text = ""
        '
        'TxtBoxSubject
        '
        Me.TxtBoxSubject.Location = New System.Drawing.Point(256, 112)
        Me.TxtBoxSubject.Multiline = True
        Me.TxtBoxSubject.Name = "TxtBoxSubject"
        Me.TxtBoxSubject.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtBoxSubject.Size = New System.Drawing.Size(312, 20)
        Me.TxtBoxSubject.TabIndex = 1
        Me.TxtBoxSubject.Text = ""
        '
        'TxtBoxSMTP
        '
        Me.TxtBoxSMTP.Location = New System.Drawing.Point(256, 336)
        Me.TxtBoxSMTP.Name = "TxtBoxSMTP"
        Me.TxtBoxSMTP.Size = New System.Drawing.Size(304, 20)
        Me.TxtBoxSMTP.TabIndex = 5
        Me.TxtBoxSMTP.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(576, 23)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Before using the Export function, you must enter some setup information below:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 40)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Your Email Address that will be sent with Requests Email Messages (Someone@somew" & _
        "here.com):"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 48)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "You personal default Subject line can be entered, in place of the standard PC Pra" & _
        "yer Reminder Subject line:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 40)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "First line of the prayer request Email or Export list (You can add additional phr" & _
        "ases or sentences to this line):"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(0, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(592, 2)
        Me.Label5.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 224)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 48)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Last line of the prayer request Email or Export list (You can add additional phra" & _
        "ses or sentences to this line):"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 288)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(208, 40)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Closing (Your name or any other closing signature):"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 336)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(208, 23)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "SMTP Server (pop.myISP.com)"
        '
        'RTxtBoxLine1
        '
        Me.RTxtBoxLine1.Location = New System.Drawing.Point(256, 152)
        Me.RTxtBoxLine1.Name = "RTxtBoxLine1"
        Me.RTxtBoxLine1.Size = New System.Drawing.Size(304, 56)
        Me.RTxtBoxLine1.TabIndex = 2
        Me.RTxtBoxLine1.Text = ""
        '
        'RTxtBoxLine2
        '
        Me.RTxtBoxLine2.Location = New System.Drawing.Point(256, 216)
        Me.RTxtBoxLine2.Name = "RTxtBoxLine2"
        Me.RTxtBoxLine2.Size = New System.Drawing.Size(304, 56)
        Me.RTxtBoxLine2.TabIndex = 3
        Me.RTxtBoxLine2.Text = ""
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(168, 384)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 32)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(328, 384)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 32)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'TxtBoxClose
        '
        Me.TxtBoxClose.Location = New System.Drawing.Point(256, 288)
        Me.TxtBoxClose.Name = "TxtBoxClose"
        Me.TxtBoxClose.Size = New System.Drawing.Size(304, 20)
        Me.TxtBoxClose.TabIndex = 15
        Me.TxtBoxClose.Text = ""
        '
        'MailSetup
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 430)
        Me.Controls.Add(Me.TxtBoxClose)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.RTxtBoxLine2)
        Me.Controls.Add(Me.RTxtBoxLine1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtBoxSMTP)
        Me.Controls.Add(Me.TxtBoxSubject)
        Me.Controls.Add(Me.TxtBoxAddr)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MailSetup"
        Me.Text = "Export and Email Configuration"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
