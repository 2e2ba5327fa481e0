Partial Class PraiseHelpFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RTxtBoxPraise As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnPraise As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PraiseHelpFrm))
        Me.btnPraise = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RTxtBoxPraise = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnPraise
        '
        Me.btnPraise.Location = New System.Drawing.Point(248, 376)
        Me.btnPraise.Name = "btnPraise"
        Me.btnPraise.TabIndex = 1
        Me.btnPraise.Text = "OK"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(368, 32)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Praise, Thanksgiving, and Confession"
        '
        'RTxtBoxPraise
        '
        Me.RTxtBoxPraise.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTxtBoxPraise.Location = New System.Drawing.Point(16, 152)
        Me.RTxtBoxPraise.Name = "RTxtBoxPraise"
        Me.RTxtBoxPraise.ReadOnly = True
        Me.RTxtBoxPraise.Size = New System.Drawing.Size(552, 200)
        Me.RTxtBoxPraise.TabIndex = 3
        Me.RTxtBoxPraise.Tag = ""
        Me.RTxtBoxPraise.Text = "Praise:   Prayer is more than just a list of requests to God. Prayer is a relatio" & _
        "nship with God your Heavenly Father. It is important to allow time to praise God" & _
        " for who He is (Psalm 34:1-3). The praise part of prayer focuses on God’s attrib" & _
        "utes, His names, and His character as found in the Bible. Praising God helps you " & _
        "to see beyond yourself to who God is and the Truths of His Word. Bible reference" & _
        "s are given for you to think about, to expand and focus your prayer time upon Go" & _
        "d. Additional words that may be used to increase your praise vocabulary are: ador" & _
        "e, bless, esteem, exalt, extol, glorify, honor, magnify, revere, and worship." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Truth.   (John 14:6; John 16:13)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Life.   (John 14:6; Colossians 3:4)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Way.   (John 14:6)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Love.   (1 John 4:7-9)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Good.   (Psalm 25:8; Psalm 118: 28, 29)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Joy.   (Nehemiah 8:10; John 17:13)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Peace.   (Ephesians 2:13, 14)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is ""Wonderful, Counselor, The Mighty God, The Everlasting Fat" & _
        "her, The Prince of Peace"".   (Isaiah 9:6)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Faithful.   (Lamentations 3:23)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Just Judge.   (Acts 10:34-42; Psalm 9:7, 8)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Omnipotent, All Powerful.   (Psalm 147:5; Isaiah 40:28)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Omnipresent, All Present.   (Psalm 139:7-12)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Omniscient, All Knowing.   (Psalm 139:1-4)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Everlasting.   (Psalm 102:12)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Eternal God.   (Psalm 90:1-2; 1 Timothy 1:17)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Great.   (Psalm 48:1)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is ""Alpha & Omega, the beginning & the end, the first and the " & _
        "last"".   (Revelation 22:13)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Patient and Long-suffering.   (Exodus 34:6)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Prince and Savior.   (Acts 5:31)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Strength.   (Psalm 144:1)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Light of the World.   (John 8:12)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Living Word.   (John 1:1, 14)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Bread of Life.   (John 6:35, 48)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Living Water.   (John 7:37, 38)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Sovereign.   (Psalm 47:8; 1 Timothy 1:17)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is ""King of Kings and Lord of Lords"".   (Revelation 19:16)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Creator.   (Genesis 1:1; John 1:3)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Wise.   (Psalm 147:5; Proverbs 2:6;1 Timothy 1:17)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Holy.   (Luke 1:49; 1 Peter 1:16)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Immutable, He never changes.   (Hebrews 13:8)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Rock.   (Psalm 62:2)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Shield.   (Psalm 33:20; Proverbs 2:7)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Deliverer.   (Psalm 34:4)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Provider.   (Genesis 22.14)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Resurrection and the Life.   (John 11:25)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Savior.   (1 John 4:14)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Hope.   (Romans 15:13)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Healer.   (2 Chronicles 7:14; Psalm 147:3)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Father.   (Galatians 4:6)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Comforter.   (John 14:16, 17; John 15:26; 2 Corinthians 1:3,4)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Friend.   (Proverbs 18:24; John 15:13-15)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Victor over sin and death.   (1 Corinthians 15:57)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Lord your Righteousness.   (Jeremiah 23:6)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the ""I AM"", the all sufficient One.   (Exodus 3:6, 13-15; J" & _
        "ohn 8:58)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Refuge.   (Psalm 46:1-3)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Reconciler.   (2 Corinthians 5:18, 19)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Redeemer.   (Job 19:25; Galatians 3:13)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Lord.   (Revelation 4:11)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is your Salvation.   (Psalm 27:1; Psalm 118:14)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is Father, Son, and Holy Spirit.   (John 16:7-15)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Vine and Vinedresser.   (John 15:1, 5)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Good Shepherd.   (Psalm 23:1; John 10:11, 14)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Praise God that He is the Lamb of God.   (John 1:29; 1 Peter 1:19)" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thanksgiving:   Thanksgiving is another vital aspect of prayer. Thank God for what He is doin" & _
        "g in your life. This helps you to see how God is present and active in your daily" & _
        " world. Thanking God reminds you that He knows your needs, and encourages you to" & _
        " gain His eternal point of view (Matthew 6: 33, 34; James 1:17; James 4:6)." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for this day which He has made.   (Psalm118:24)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for His watching over you.   (Psalm 91:1)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for His protection.   (Psalm 4:8)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for your health and/or limitations.   (Psalm 119:71; Psalm 121:8)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for your talents.   (Psalm 139:13, 14; James 1:17)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for this day in your life.   (James 4:13-15)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for a special blessing in your life.   (Matthew 5:3-11)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for your family.   (1 John 4:21) " & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for your friends.   (1 John 4:11)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for your neighbors.   (Matthew 22:39; Luke 10:29-37)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for the people you meet each day.   (1 Thessalonians 4:12)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for His beautiful creation: sun, sky, rain, clouds.   (Psalm 8:1-3; Psalm 19:1-2) " & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for His creation of plant and animal life.   (Genesis 1:20-25)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for His love for you.   (Romans 5:8; 1 John 4:10)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for His salvation.   (Acts 4:12)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for His forgiveness. (Psalm 32:1-5)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for His mercy and comfort.   (2 Corinthians 1:3, 4)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for trials and problems.   (Psalm 120:1)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for answered prayers.   (Psalm 4:1; 1 John 5:14)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for unanswered prayers.   (Psalm 22:1-4)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that you may call Him Father.   (Galatians 4:6)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He is real.   (John 1:1-4; Revelation 1:8)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He revives you with rest.   (Psalm 3:5)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He gives you purpose.   (Proverbs 16:3; Romans 8:28)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He humbles you.   (Matthew 23:12)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He matures you.   (Psalm1:3)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He enables you to live a life of integrity.   (Psalm 25:21; Proverbs 2:7)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He gives you courage.   (Psalm 27:1-3)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He gives you His wisdom.   (Proverbs 2:5, 6; Proverbs 3:13)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He gives you a Love for His Word.   (Psalm 119:165)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for your nation’s rulers.   (Romans 13:1-4; 1 Peter 2:13-17)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for your city, county, state & province’s officials.   (Romans 13:1-4)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for those who protect: police, firefighters, & government agents.   (Romans 13:5-7)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for the opportunity to share about Him.   (Psalm 22:22)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for those who minister to you.   (1 Thessalonians 5:12, 13)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for Christian workers and missionaries who share His Word.   (Matthew 9:36-38)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for freedom in Christ.   (Galatians 5:1)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for oneness and fellowship with other believers.   (John 13:34, 35; Hebrews 10:24, 25)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for His promise of eternal life by believing in His Son.   (1 John 5:13)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that this earth is not your final home.   (John 14: 2, 3; Philippians 3:20)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He will never leave you nor forsake you.   (Hebrews 13:5)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He can calm your troubled heart.   (John 14:1, 27)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He is sufficient for every need.   (2 Corinthians 9:8)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He gives you emotions to feel joy and sorrow.   (Psalm 16:11; Psalm 30:5)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He redeemed you, paid the penalty for your sins.   (Ephesians 1:7)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He is able to deliver you.   (Daniel 3:17; 2 Corinthians 1:9, 10)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He will comfort you even when you walk through the valley of the shadow of death.   (Psalm 23:4)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He provides victory over sin and death.   (1 Corinthians 15:54-57)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He gives peace that passes understanding.   (Philippians 4:7)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that you are able to be a blessing.   (Galatians 3:8, 9)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He helps you to overcome temptations.   (Hebrews 2:18) " & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He is able to do more than you think or ask.   (Ephesians 3:20, 21)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He will supply your needs.   (Philippians 4:19, 20)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that you are the ""apple of his eye"". (Psalm 17:8)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He is your ""hiding place"".   (Psalm 32:7; Psalm 119:114)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He both gives and takes away.   (Job 1:21)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He teaches you to be patient.   (Psalm 27:14)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He will give you direction.   (Psalm 32:8)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that nothing can separate you from His love.    (Romans 8:35-39)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for His Word, the Bible.   (Hebrews 4:12)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He will strengthen you.   (Isaiah 40:29-31; Philippians 4:13)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He can use evil and hardship for His good purposes.   (Genesis 50:20)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that what you sow, you shall reap.   (Galatians 6:7-9)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for the fruit of His Spirit: love, joy, peace, patience, gentleness, goodness, faithfulness, meekness, and self-control.   (Galatians 5:22, 23)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God for His armor to protect you from the devil.   (Ephesians 6:10-18)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Thank God that He gives hope as an anchor of your soul.   (Hebrews 6:19)" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Confession:   Confession and repentance, forsaking sin and wrong doing, are also an important part" & _
        " of prayer. God wants you to have a close relationship with Him. Sin separates yo" & _
        "u from Him. (Psalm 66:18). God’s forgiveness through the blood of Jesus Christ gi" & _
        "ves you access into His presence. (Hebrews 10:18-19) After confession, accept His" & _
        " forgiveness and turn to Him for His cleansing, deliverance, and healing (1 John " & _
        "1:8, 9; Psalm 32:1; Psalm 34:17,18; Psalm 51:1-17)." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Confess to God any known sins.   (Psalm 32:5; 1 John1:9; Hebrews 10:26, 27)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Confess to God any wrong attitudes of a deceitful heart.   (Jeremiah 17:9, 10)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Confess to God any need to forgive others.   (Matthew 6:12, 14-15)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Confess to God whatever grieves His Spirit. (anger, wrath, bitterness, evil-speaking)   (Ephesians 4:30-32)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Confess to God any ""secret faults"".   (Psalm 139:23, 24)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Confess to God any lack of faith and unbelief.   (Mark 9:23, 24; Romans 14:23)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Confess to God ""sins of omission"", any deeds or acts that are pleasing to God that you have" & _
        " failed to do.   (James 4:17)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Confess to God and correct any broken relationships that God brings to mind.   (Matthew 5:21-25)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Confess to God any wrongs and sins between spouses.   (1 Peter 3:1-12)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Confess to God any wrong motives and ""friendships with the world"".   (James 4:3, 4)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Confess to God and forsake any sin, so you will have God’s mercy. Do not conceal, " & _
        "or hide, sin.   (Proverbs 28:13)" & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Confess to God any lack of love for people in your life.   (1 John 3:14-17; 1 John 4" & _
        ":7-11)"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(520, 40)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Prayer is more than just a list of requests to God! Prayer is a relationship with" & _
        " our Heavenly Father. See the wonderful example given in Psalm 34:1-3."
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(448, 392)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Copyright, 2005 - Sample Software Group"
        '
        'PraiseHelpFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(584, 422)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RTxtBoxPraise)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnPraise)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PraiseHelpFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Praising God"
        Me.ResumeLayout(False)

    End Sub

End Class
