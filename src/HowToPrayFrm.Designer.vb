Partial Class HowToPrayFrm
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
    Friend WithEvents btnHowToPray As System.Windows.Forms.Button
    Friend WithEvents RTxtBoxHowToPray As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(HowToPrayFrm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RTxtBoxHowToPray = New System.Windows.Forms.RichTextBox()
        Me.btnHowToPray = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "How To Pray"
        '
        'RTxtBoxHowToPray
        '
        Me.RTxtBoxHowToPray.Location = New System.Drawing.Point(16, 48)
        Me.RTxtBoxHowToPray.Name = "RTxtBoxHowToPray"
        Me.RTxtBoxHowToPray.ReadOnly = True
        Me.RTxtBoxHowToPray.Size = New System.Drawing.Size(376, 296)
        Me.RTxtBoxHowToPray.TabIndex = 1
        Me.RTxtBoxHowToPray.Text = "• One of Jesus disciples, or followers, asked Him to teach them how to pray (Luke" &
        " 11:1). The prayer that Jesus prayed (Luke 11:2-4; Matthew 6:9-13) is known as t" &
        "he Lord’s Prayer, but it might be better considered the disciples’ prayer. It gi" &
        "ves important elements of prayer: Adoration and reverence for God: ""Our Father wh" &
        "o art in Heaven, Hallowed be thy Name""; Submission to His will and finding God’s " &
        "perspective: ""Thy kingdom come, Thy will be done, on earth as it is in heaven""; R" &
        "equests for our daily needs: ""give us this day our daily bread""; Confession of ou" &
        "r need for forgiveness and right relationships: ""forgive us our debts as we forgi" &
        "ve our debtors""; Seeking divine guidance and deliverance: ""lead us not into tempt" &
        "ation, but deliver us from evil""; Praise and honor to God: ""Thine is the kingdom" &
        ", and the power, and the glory forever. Amen""." & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(10) & "• Jesus tol" &
        "d the disciples to ask ""in His Name"" (John 14:13). This is the closing that you " &
        "may use or hear others use in ending prayers. It should not be just a rote phrase" &
        ", but it should be a sincere heartfelt expression of submission that God may be " &
        "glorified (John 14:13). When you come to God through Jesus, He is both your media" &
        "tor, one who negotiates (1 John 2:1-2), and your intercessor, one who pleads on y" &
        "our behalf (Romans 8:34) before God. This signifies that you believe in Jesus as " &
        "your Savior, and that it is through his death and completed sacrifice that you ca" &
        "n approach God the Father as one of His children. " & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(10) & "• Your p" &
        "rayer requests should be whatever concerns are in your thoughts, what might be ca" &
        "lled a ""burden"". It may be that God Himself brings these thoughts to your mind s" &
        "o that you can talk to Him about them (Psalm 37:4). The apostle Paul wrote in Phi" &
        "lippians 4:6, 7 not to be anxious, or worried, about anything, but to tell your r" &
        "equests to God ""by prayer and supplication with thanksgiving"". Jesus told his di" &
        "sciples to ask, seek, and knock (Matthew 7:8, 9). He wants you to come to Him (Ma" &
        "tthew 11:28). Do not hesitate to be honest with God; He already knows your heart " &
        "(Psalm 139:1-14)." & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(10) & "• God may not answer your prayers immediately or" &
        " in the way you want. His grace is sufficient (2 Corinthians 12:9), and He will h" &
        "elp you through your trials. God can give you His peace and calm to face whatever" &
        " He allows in your life, and He will be with you, even as you ""walk through the " &
        "valley of the shadow of death"" (Psalm 23:4). As you pray, remember that as a foll" &
        "ower of Christ you have an eternal home in Heaven that is far better than anythin" &
        "g this earth can offer (John 10:28;14:1-3)! You also can know that you will be wi" &
        "th Him (1 John 5:13) who is the Resurrection and the Life (John 11:25)." & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(10) & "• Prayer" &
        " is an important part of the spiritual battle (Ephesians 6:12-18), so it is not a" &
        "lways easy or fun. You are to persevere in prayer (Luke 18:1-8). This requires di" &
        "scipline and effort (1 Thessalonians 5:16). God has promised to answer if you ""ab" &
        "ide in Him"", literally stay focused on Him and have your life in tune with His Wo" &
        "rd (Psalm 37:4, 5; John 15:1-7). " & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(10) & "• Jesus has compassion for all peoples and told" &
        " his followers to ask the Lord to send ""laborers into the harvest"" (Matthew 9:36" &
        "-38; Luke 10:2, Matthew 28:18-20; Mark 11:17). Your prayers should include reques" &
        "ts that other people will come to know Him and grow in their spiritual walk (Colo" &
        "ssians 1:9-13)." & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(10) & "• The PC Prayer Reminder team sincerely hopes..." &
        ".and prays… that God will draw you closer to Him as you pray (James 4:8)."
        '
        'btnHowToPray
        '
        Me.btnHowToPray.Location = New System.Drawing.Point(168, 368)
        Me.btnHowToPray.Name = "btnHowToPray"
        Me.btnHowToPray.TabIndex = 2
        Me.btnHowToPray.Text = "OK"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(272, 376)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Copyright, 2005 - Sample Works Ltd."
        '
        'HowToPrayFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(408, 406)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnHowToPray)
        Me.Controls.Add(Me.RTxtBoxHowToPray)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "HowToPrayFrm"
        Me.Text = "How To Pray"
        Me.ResumeLayout(False)

    End Sub

End Class
