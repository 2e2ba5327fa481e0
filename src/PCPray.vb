Module PCPray
    'Public vars  used by many forms to determine which form will execute
    Public PrayNowResult As Integer
    Public RequestCount As Integer
    Public AnswerCount As Integer
    Public BulletReq As String 'Public variable used to store the need being passed to an Action form
    Public BulletID As Integer
    Public BulletYes As Integer
    Public AnsweredReq As String 'Public variable used to store the need being passed to the AnsweredPrayer form
    Public delRequest As String 'Request text declaration for deleting individual speical request
    Public delReqMemo As String 'Request Memo text string
    Public delOrigDate As String 'Original Date for history record
    Public delTopic As String 'Request Topic 
    Public delPCount As String 'Prayer Count
    Public delLDP As String 'Last Date Prayed
    Public NewRequest As String 'string used to transfer new Request to main form
    Public NewMemo As String 'string used to transfer new Request Memo to main form
    Public NewPriority As Boolean 'boolean used to indicate if new request is a priority or not (mylist = priority)
    Public NewTopic As String 'string used to transfer new Request Topic to main form
    Public AddReqReturn As Integer 'integer used to determine if Request was added or not.
    Public RequestPrint As Integer 'determines what request needs printed
    Public MyScrnHeight As Integer 'holds value as to what the moniters screen height
    Public MyScrnWidth As Integer 'holds value as to what the moniters screen width
    Public FormShow As Integer 'Used to determine default form to be opened on start up process (normal_vb is 2 full screen)
    Public Timertime As String 'Declaration for Timer function

    'public forms to open while last form's mouse is moving
    ''' <summary>
    ''' Each form here is built once, when this module is first used. Closing one shown with Show
    ''' disposes it, so callers should hide them instead.
    ''' </summary>
    Public frmPrayNow As New PrayNow()
    Public frmPraise As New PraiseHelpFrm()
    Public frmPraying As New HowToPrayFrm()
    Public frmKnowGod As New WhatToPrayFrm()
    Public frmAddRequest1 As New AddRequest1()
    Public frmPrefEdit As New PrefEdit()
    Public frmExport As New Export()
    Public frmMailSetup As New MailSetup
    Public frmImport As New Import()
    Public frmNoteables As New NoteablePrayer()
    Public frmAbout As New About()
    Public frmLicense As New LicenseForm()
    Public frmSupport As New Support()

    ''' <summary>
    ''' Read once at start-up, so later changes to the current directory are not reflected. The
    ''' trailing backslash lets file names be appended directly.
    ''' </summary>
    Public CurrentDir As String = Environment.CurrentDirectory & "\"

    'public variables used to store Options dialog preferences selected by user
    Public OptionVal(24) As String
    ''' <summary>
    ''' Like OptionVal, this holds 25 entries, indices 0 to 24, because VB array bounds give the
    ''' upper index.
    ''' </summary>
    Public OptionLabels(24) As String

End Module
