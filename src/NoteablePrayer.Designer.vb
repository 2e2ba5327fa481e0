Imports System.ComponentModel

Partial Class NoteablePrayer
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RTxtBoxHowToPray As System.Windows.Forms.RichTextBox
    Friend WithEvents btnHowToPray As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.RTxtBoxHowToPray = New System.Windows.Forms.RichTextBox
        Me.btnHowToPray = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(296, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Notable Prayers of the Bible"
        '
        'RTxtBoxHowToPray
        '
        Me.RTxtBoxHowToPray.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTxtBoxHowToPray.Location = New System.Drawing.Point(16, 48)
        Me.RTxtBoxHowToPray.Name = "RTxtBoxHowToPray"
        Me.RTxtBoxHowToPray.ReadOnly = True
        Me.RTxtBoxHowToPray.Size = New System.Drawing.Size(520, 296)
        Me.RTxtBoxHowToPray.TabIndex = 2
        Me.RTxtBoxHowToPray.Text = "Intercession, or praying for others, and personal prayer are illustrated througho" & _
            "ut the Bible. " & _
            "Jesus, before His crucifixion, prayed earnestly for all of His followers (John 17" & _
            ":1-26). " & _
            "Paul tells of his prayers for the believers in Ephesus and Colossae (Ephesians 3:" & _
            "14-21; Colossians 1:3-13).The Old Testament prophet, Samuel, understood his import" & _
            "ant responsibility to pray for " & _
            "Israel, and stated that his ceasing to pray for Israel would be a sin against the " & _
            "Lord (1 Samuel 12:23). " & _
            "The book of James concludes with concern for others through prayers, the confessi" & _
            "on of sin, prayers for healing, and perseverance in prayer, citing the Old Testame" & _
            "nt prophet, Elijah, as an " & _
            "example. (James 5:14-18). " & ControlChars.Lf & ControlChars.Tab & _
            ControlChars.Lf & "Here are some other notable Bible prayers for your further med" & _
            "iation and study, listed in order " & _
            "of Scripture reference." & ControlChars.Lf & ControlChars.Lf & _
            "Abraham’s prayer for a son to be his heir……………………....Genesis 15:1-6" & ControlChars.Lf & _
            "Abraham’s intercession for Sodom……………………………...Genesis 18:22-33" & ControlChars.Lf & _
            "Moses’ prayer for entrance into the Promised Land…………..Deuteronomy 3:23-27" & ControlChars.Lf & _
            "Gideon’s prayer for proof of God’s direction ………………….Judges 6:36-40" & ControlChars.Lf & _
            "Hannah’s agony in prayer for a son …………………………….1 Samuel 1:10-18" & ControlChars.Lf & _
            "Hannah’s praise for Samuel’s birth……………………………..1 Samuel 2:1-10" & ControlChars.Lf & _
            "David’s praise to God & request to bless Israel………………..2 Samuel 7:18-29" & ControlChars.Lf & _
            "Solomon’s request for wisdom…………………………………..1 Kings 3:6-14" & ControlChars.Lf & _
            "Solomon’s praise & supplication at the dedication of the temple…1 Kings 8:22-54" & ControlChars.Lf & _
            "Elijah’s prayer to raise the widow’s son to life………………....1 Kings 17:20-24" & ControlChars.Lf & _
            "Elijah’s prayer for victory over Baal’s prophets..……………...1 Kings 18:37-39" & ControlChars.Lf & _
            "Elijah’s request for rain……………………...1 Kings18:42-46; James 5:17, 18" & ControlChars.Lf & _
            "Elijah’s request to die, which God denied………......…………..1 Kings 19:4, 5" & ControlChars.Lf & _
            "Hezekiah’s request for victory over God’s enemies..…………..2 Kings 19:15-19" & ControlChars.Lf & _
            "Hezekiah’s prayer for healing & his life to be extended..……...2 Kings 20:1-6" & ControlChars.Lf & _
            "Jabez’s request for blessing, expansion, and protection ..……..1 Chronicles 4:10" & ControlChars.Lf & _
            "David’s prayer of confession & repentance………………..…...Psalm 51:1-19" & ControlChars.Lf & _
            "Daniel’s habit of prayer, prayed 3 times daily……………..…..Daniel 6:10-11" & ControlChars.Lf & _
            "Daniel’s confession & intercession for Israel…………………..Daniel 9:3-19" & ControlChars.Lf & _
            "Jonah’s request for deliverance from the fish………………….Jonah 2:1-9" & ControlChars.Lf & _
            "Habakkuk’s plea for mercy in the midst of judgment………...Habakkuk 3:1-19" & ControlChars.Lf & _
            "Jesus’ example prayer, ""The Lord’s Prayer""……Matthew 6:5-13; Luke 11: 1-4" & ControlChars.Lf & _
            "Jesus’ prayer of submission in Gethsemane…………………...Mark 14:35, 36" & ControlChars.Lf & _
            "Mary’s praise, ""The Magnificat""……………………………….Luke 1:47-55" & ControlChars.Lf & _
            "Jesus’ request for forgiveness for his enemies…………………Luke 23:34" & ControlChars.Lf & _
            "Jesus’ intercessory prayer for believers………………………..John 17:1-26 " & ControlChars.Lf & _
            "Stephen’s request for his persecutors at his death…………….Acts 7:59, 60" & ControlChars.Lf & _
            "Jerusalem church prays for Peter’s release from prison……...Acts 12: 5-18" & ControlChars.Lf & _
            "Jesus’ current prayer ministry of intercession………………...Romans 8:34 " & ControlChars.Lf & _
            "Paul’s prayer for believers at Ephesus…………………………Ephesians 3:14-21 " & ControlChars.Lf & _
            "Paul’s prayer for believers at Colossae………………………...Colossians 1:3-13 "
        '
        'btnHowToPray
        '
        Me.btnHowToPray.Location = New System.Drawing.Point(240, 352)
        Me.btnHowToPray.Name = "btnHowToPray"
        Me.btnHowToPray.TabIndex = 3
        Me.btnHowToPray.Text = "OK"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(416, 352)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Copyright, 2005 - Northwind Labs"
        '
        'NoteablePrayer
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(552, 382)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnHowToPray)
        Me.Controls.Add(Me.RTxtBoxHowToPray)
        Me.Controls.Add(Me.Label1)
        Me.Name = "NoteablePrayer"
        Me.Text = "NotablePrayer"
        Me.ResumeLayout(False)

    End Sub

End Class
