Partial Class About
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
    Friend WithEvents About1 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Aboutbtn As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Licbtn As System.Windows.Forms.Button
    Friend WithEvents Supbtn As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(About))
        Me.About1 = New System.Windows.Forms.Label()
        Me.Aboutbtn = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Licbtn = New System.Windows.Forms.Button()
        Me.Supbtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'About1
        '
        Me.About1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.About1.Location = New System.Drawing.Point(232, 16)
        Me.About1.Name = "About1"
        Me.About1.Size = New System.Drawing.Size(232, 23)
        Me.About1.TabIndex = 2
        Me.About1.Text = "PC Prayer Reminder"
        '
        'Aboutbtn
        '
        Me.Aboutbtn.Location = New System.Drawing.Point(24, 216)
        Me.Aboutbtn.Name = "Aboutbtn"
        Me.Aboutbtn.Size = New System.Drawing.Size(88, 32)
        Me.Aboutbtn.TabIndex = 1
        Me.Aboutbtn.Text = "OK"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(136, 56)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(424, 312)
        Me.RichTextBox1.TabIndex = 5
        Me.RichTextBox1.Text = "Copyright 1990, 2005 - Example Ministry Software/Alan Porter" & Global.Microsoft.VisualBasic.ChrW(10) & "  All Rights Reserved" & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(10) & "PC Prayer Reminder is a project of Example Ministry Software as a " & _
        Global.Microsoft.VisualBasic.ChrW(10) & "ministry to Christians worldwide and is not for sale or profit. The software" & _
        Global.Microsoft.VisualBasic.ChrW(10) & "program is distributed freely, without charge." & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(10) & "PC Prayer Reminder Website: www.reminder.example" & _
        Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(10) & "Senior Programmer:" & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(9) & "Alan Porter, Ph.D." & Global.Microsoft.VisualBasic.ChrW(10) & "Promotions:" & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(9) & "Ben Porter" & Global.Microsoft.VisualBasic.ChrW(10) & "Research and Text Writer:" & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(9) & "Carol Porter, MA" & Global.Microsoft.VisualBasic.ChrW(10) & "Team Prayer Support:" & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(9) & "Dana Hill, Erin Lowe," & _
        " Fay Moss, Gail Nash" & Global.Microsoft.VisualBasic.ChrW(10) & "Development Team Support:" & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(9) & "Hank Reed, Iris Shaw, and Joan Porter" & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(9) & "Karl Tate, Ph.D. and Lena Voss, MBA" & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(9) & "and Students of the Business Department of Example College" & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(9) & "Example College - Example City" & Global.Microsoft.VisualBasic.ChrW(10) & "Family Member Support:" & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(9) & "Joan Porter, Neil and Olive Porter, Paul Porter" & _
        ", and " & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(9) & "Quinn Walsh (Our family and extended family who are always there" & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(9) & " to support us along the way)"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(112, 184)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'Licbtn
        '
        Me.Licbtn.Location = New System.Drawing.Point(24, 272)
        Me.Licbtn.Name = "Licbtn"
        Me.Licbtn.Size = New System.Drawing.Size(88, 32)
        Me.Licbtn.TabIndex = 7
        Me.Licbtn.Text = "Licensing"
        '
        'Supbtn
        '
        Me.Supbtn.Location = New System.Drawing.Point(24, 328)
        Me.Supbtn.Name = "Supbtn"
        Me.Supbtn.Size = New System.Drawing.Size(88, 32)
        Me.Supbtn.TabIndex = 8
        Me.Supbtn.Text = "Support"
        '
        'About
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(568, 390)
        Me.ControlBox = False
        Me.Controls.Add(Me.Supbtn)
        Me.Controls.Add(Me.Licbtn)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Aboutbtn)
        Me.Controls.Add(Me.About1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.Text = "About PC Prayer Reminder"
        Me.ResumeLayout(False)

    End Sub

End Class
