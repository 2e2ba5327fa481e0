Partial Class PrefEdit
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents lblMsgTop As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSleep As System.Windows.Forms.Button
    Friend WithEvents btnAddReq As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblGridCapBack As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblGridVBackColor As System.Windows.Forms.Label
    Friend WithEvents lblGridAltBackColor As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblForm As System.Windows.Forms.Label
    Friend WithEvents TxtBoxPraise As System.Windows.Forms.Button
    Friend WithEvents TxtBoxAns As System.Windows.Forms.Button
    Friend WithEvents lblTimer As System.Windows.Forms.Label
    Friend WithEvents lblView As System.Windows.Forms.Label
    Friend WithEvents btnReqMemo As System.Windows.Forms.Button
    Friend WithEvents btnMainFrm As System.Windows.Forms.Button
    Friend WithEvents TxtBoxMainFrm As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PrefEdit))
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.lblMsgTop = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblGridAltBackColor = New System.Windows.Forms.Label
        Me.lblGridVBackColor = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblGridCapBack = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.lblTimer = New System.Windows.Forms.Label
        Me.lblView = New System.Windows.Forms.Label
        Me.btnAddReq = New System.Windows.Forms.Button
        Me.btnSleep = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.btnDone = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.lblForm = New System.Windows.Forms.Label
        Me.TxtBoxPraise = New System.Windows.Forms.Button
        Me.TxtBoxAns = New System.Windows.Forms.Button
        Me.btnReqMemo = New System.Windows.Forms.Button
        Me.btnMainFrm = New System.Windows.Forms.Button
        Me.TxtBoxMainFrm = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnExport = New System.Windows.Forms.Button
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblMsgTop
        '
        Me.lblMsgTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgTop.Location = New System.Drawing.Point(16, 8)
        Me.lblMsgTop.Name = "lblMsgTop"
        Me.lblMsgTop.Size = New System.Drawing.Size(480, 56)
        Me.lblMsgTop.TabIndex = 0
        Me.lblMsgTop.Text = "To Change Color Options, Click Object (Button, Box, or Request Line) and Change C" & _
        "olor in the Dialog Box. You must Exit and Restart Prayer Reminder for the Reques" & _
        "t Grid to Display Color and Gridline Preferences"
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Enabled = False
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(24, 424)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(480, 16)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Requests:                       Answered Prayers               Prayer Inter" & _
        "val is"
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Enabled = False
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(40, 304)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(460, 16)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Request Alternating BackGround color"
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Enabled = False
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(40, 272)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(460, 16)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Request Alternating BackGround color"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Enabled = False
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(40, 288)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(460, 16)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Request BackGround Color"
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Enabled = False
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(40, 256)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(460, 16)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Request BackGround Color"
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Enabled = False
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(40, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(460, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Prayed  Request                                    Topic     Count    Date Prayed" & _
        "      Prioirty       Answered     Original Date"
        '
        'lblGridAltBackColor
        '
        Me.lblGridAltBackColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGridAltBackColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGridAltBackColor.Location = New System.Drawing.Point(40, 240)
        Me.lblGridAltBackColor.Name = "lblGridAltBackColor"
        Me.lblGridAltBackColor.Size = New System.Drawing.Size(460, 16)
        Me.lblGridAltBackColor.TabIndex = 14
        Me.lblGridAltBackColor.Text = "Request Alternating BackGround color"
        '
        'lblGridVBackColor
        '
        Me.lblGridVBackColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGridVBackColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGridVBackColor.Location = New System.Drawing.Point(40, 224)
        Me.lblGridVBackColor.Name = "lblGridVBackColor"
        Me.lblGridVBackColor.Size = New System.Drawing.Size(460, 16)
        Me.lblGridVBackColor.TabIndex = 13
        Me.lblGridVBackColor.Text = "Request BackGround Color"
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Enabled = False
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 112)
        Me.Label7.TabIndex = 12
        '
        'lblGridCapBack
        '
        Me.lblGridCapBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGridCapBack.Location = New System.Drawing.Point(24, 192)
        Me.lblGridCapBack.Name = "lblGridCapBack"
        Me.lblGridCapBack.Size = New System.Drawing.Size(480, 12)
        Me.lblGridCapBack.TabIndex = 10
        Me.lblGridCapBack.Text = "Prayer Requests"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Enabled = False
        Me.Label5.Location = New System.Drawing.Point(24, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(480, 2)
        Me.Label5.TabIndex = 9
        '
        'ComboBox2
        '
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.Location = New System.Drawing.Point(152, 144)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(56, 20)
        Me.ComboBox2.TabIndex = 6
        '
        'ComboBox1
        '
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.Location = New System.Drawing.Point(152, 112)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(56, 20)
        Me.ComboBox1.TabIndex = 5
        '
        'lblTimer
        '
        Me.lblTimer.BackColor = System.Drawing.SystemColors.Control
        Me.lblTimer.Enabled = False
        Me.lblTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimer.Location = New System.Drawing.Point(120, 144)
        Me.lblTimer.Name = "lblTimer"
        Me.lblTimer.Size = New System.Drawing.Size(32, 23)
        Me.lblTimer.TabIndex = 4
        Me.lblTimer.Text = "Timer"
        '
        'lblView
        '
        Me.lblView.BackColor = System.Drawing.SystemColors.Control
        Me.lblView.Enabled = False
        Me.lblView.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblView.Location = New System.Drawing.Point(120, 112)
        Me.lblView.Name = "lblView"
        Me.lblView.Size = New System.Drawing.Size(24, 23)
        Me.lblView.TabIndex = 3
        Me.lblView.Text = "View"
        '
        'btnAddReq
        '
        Me.btnAddReq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddReq.Location = New System.Drawing.Point(32, 132)
        Me.btnAddReq.Name = "btnAddReq"
        Me.btnAddReq.Size = New System.Drawing.Size(80, 21)
        Me.btnAddReq.TabIndex = 2
        Me.btnAddReq.Text = "Add Request"
        '
        'btnSleep
        '
        Me.btnSleep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSleep.Location = New System.Drawing.Point(32, 108)
        Me.btnSleep.Name = "btnSleep"
        Me.btnSleep.Size = New System.Drawing.Size(80, 21)
        Me.btnSleep.TabIndex = 1
        Me.btnSleep.Text = "Sleep"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Enabled = False
        Me.Label2.Location = New System.Drawing.Point(24, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(480, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Request    Options    PrayerTools   Help"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Enabled = False
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(24, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(480, 16)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "PC Prayer Reminder"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(296, 472)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox1.Size = New System.Drawing.Size(24, 24)
        Me.CheckBox1.TabIndex = 19
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(224, 528)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(80, 32)
        Me.btnDone.TabIndex = 21
        Me.btnDone.Text = "OK"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(504, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(2, 370)
        Me.Label16.TabIndex = 23
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(24, 72)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(2, 370)
        Me.Label17.TabIndex = 24
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(24, 440)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(480, 2)
        Me.Label18.TabIndex = 25
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(24, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(480, 2)
        Me.Label19.TabIndex = 26
        '
        'lblForm
        '
        Me.lblForm.Enabled = False
        Me.lblForm.Location = New System.Drawing.Point(24, 72)
        Me.lblForm.Name = "lblForm"
        Me.lblForm.Size = New System.Drawing.Size(480, 368)
        Me.lblForm.TabIndex = 27
        '
        'TxtBoxPraise
        '
        Me.TxtBoxPraise.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TxtBoxPraise.Location = New System.Drawing.Point(240, 112)
        Me.TxtBoxPraise.Name = "TxtBoxPraise"
        Me.TxtBoxPraise.Size = New System.Drawing.Size(112, 48)
        Me.TxtBoxPraise.TabIndex = 28
        Me.TxtBoxPraise.Text = "Praise, Confession, and Thanksgiving"
        '
        'TxtBoxAns
        '
        Me.TxtBoxAns.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TxtBoxAns.Location = New System.Drawing.Point(360, 112)
        Me.TxtBoxAns.Name = "TxtBoxAns"
        Me.TxtBoxAns.Size = New System.Drawing.Size(136, 48)
        Me.TxtBoxAns.TabIndex = 29
        Me.TxtBoxAns.Text = "Answered Prayers"
        '
        'btnReqMemo
        '
        Me.btnReqMemo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnReqMemo.Location = New System.Drawing.Point(40, 328)
        Me.btnReqMemo.Name = "btnReqMemo"
        Me.btnReqMemo.Size = New System.Drawing.Size(456, 56)
        Me.btnReqMemo.TabIndex = 30
        Me.btnReqMemo.Text = "Extended Request Memo BackGround Color"
        '
        'btnMainFrm
        '
        Me.btnMainFrm.Location = New System.Drawing.Point(32, 464)
        Me.btnMainFrm.Name = "btnMainFrm"
        Me.btnMainFrm.Size = New System.Drawing.Size(120, 40)
        Me.btnMainFrm.TabIndex = 35
        Me.btnMainFrm.Text = "Request Form BackGround Color"
        '
        'TxtBoxMainFrm
        '
        Me.TxtBoxMainFrm.Enabled = False
        Me.TxtBoxMainFrm.Location = New System.Drawing.Point(168, 472)
        Me.TxtBoxMainFrm.Name = "TxtBoxMainFrm"
        Me.TxtBoxMainFrm.Size = New System.Drawing.Size(32, 20)
        Me.TxtBoxMainFrm.TabIndex = 36
        Me.TxtBoxMainFrm.Text = ""
        '
        'Label3
        '
        Me.Label3.Enabled = False
        Me.Label3.Location = New System.Drawing.Point(240, 456)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 48)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = " Request Gridlines On/Off"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(32, 156)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(80, 21)
        Me.btnExport.TabIndex = 38
        Me.btnExport.Text = "Update"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(360, 464)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(24, 40)
        Me.CheckBox2.TabIndex = 39
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(392, 464)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 64)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Check this box to use your Custom Settings in PC Prayer Reminder"
        '
        'PrefEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(536, 582)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtBoxMainFrm)
        Me.Controls.Add(Me.btnMainFrm)
        Me.Controls.Add(Me.btnReqMemo)
        Me.Controls.Add(Me.TxtBoxAns)
        Me.Controls.Add(Me.TxtBoxPraise)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.lblMsgTop)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btnAddReq)
        Me.Controls.Add(Me.btnSleep)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblGridAltBackColor)
        Me.Controls.Add(Me.lblGridVBackColor)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblGridCapBack)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblView)
        Me.Controls.Add(Me.lblTimer)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblForm)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PrefEdit"
        Me.Text = "Preferences Editor"
        Me.ResumeLayout(False)

    End Sub

End Class
