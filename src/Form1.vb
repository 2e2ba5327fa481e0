Option Strict Off
Option Explicit On 
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Color
Imports System.Data.SqlClient
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Designer Generated Code "

    ''' <summary>
    ''' InitializeComponent creates every WithEvents control, so each one is Nothing until it
    ''' returns. Code that touches controls belongs after this call.
    ''' </summary>
    Public Sub New()
        ' After InitializeComponent the constructor does nothing more, so the typed data sets
        ' start empty and the two views and their bound text boxes show no row until a table is
        ' filled.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when called from the finalizer. Managed components may already be
        ' finalized then, so only the base class is called.
        If disposing Then
            ' components stays Nothing when no designer component uses a container, so it is
            ' checked before Dispose.
            If Not (components Is Nothing) Then
                ' Only NotifyIcon1 is built with this container in InitializeComponent, so this
                ' call is what disposes the tray icon.
                components.Dispose()
            End If
        End If
        ' The base call must run on both paths. It releases the window handle and the child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Components built with this container, such as the image list and tool tip, are released in
    ''' one call from Dispose.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The five panels are fixed at 110, 150, 200, 150 and 170 pixels, 780 in all, which fits the
    ''' 792-pixel client width with 12 to spare.
    ''' </summary>
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    ''' <summary>
    ''' DataGrid1 and DataGrid2 get the same location and size, so they cover each other exactly and
    ''' which one shows depends on their Visible and z-order settings.
    ''' </summary>
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' Bound to ReqMemo through DataViewReq, so it shows the memo of that view's current row, and
    ''' since it is editable, typed changes go back into that row.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents StatBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Visible is set in InitializeComponent, so the tray icon appears as soon as the form is
    ''' constructed, with ContextMenu1 as its right-click menu.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItemShow As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSleep As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemExit As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItemRequest As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemOption As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemTimer As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemHelp As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' System.Timers.Timer raises Elapsed on a thread-pool thread unless its SynchronizingObject is
    ''' set to a control. A handler that touches form controls needs that set, or must marshal
    ''' through Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Timers.Timer
    Friend WithEvents PraiseSet1 As PraiseSet
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPraise As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemHowToPray As System.Windows.Forms.MenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents StatBarPanel2 As System.Windows.Forms.StatusBarPanel
    ''' <summary>
    ''' Read-only and unbound, unlike TextBox1 and TextBox2, so its text appears only when code
    ''' assigns it; TxtBoxAnswered is set up the same way.
    ''' </summary>
    Friend WithEvents TxtBoxPraise As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxView As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DGridTxtBoxColID2 As System.Windows.Forms.DataGridTextBoxColumn

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDataAdapter3 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDataAdapter4 = New System.Data.OleDb.OleDbDataAdapter()
        Me.DsRequests1 = New PCPray_Version_1_0.DSRequests()
        Me.PraiseSet1 = New PCPray_Version_1_0.PraiseSet()
        Me.TopicAdd1 = New PCPray_Version_1_0.TopicAdd()
        Me.Answered1 = New PCPray_Version_1_0.Answered()
        Me.DataViewReq = New System.Data.DataView()
        Me.DataViewAns = New System.Data.DataView()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItemRequest = New System.Windows.Forms.MenuItem()
        Me.MenuItemSort = New System.Windows.Forms.MenuItem()
        Me.MenuItemPrint = New System.Windows.Forms.MenuItem()
        Me.MenuItemPrntAll = New System.Windows.Forms.MenuItem()
        Me.MenuItemPrntReq = New System.Windows.Forms.MenuItem()
        Me.MenuItemPrntAns = New System.Windows.Forms.MenuItem()
        Me.MenuItemImpExp = New System.Windows.Forms.MenuItem()
        Me.MenuItemImport = New System.Windows.Forms.MenuItem()
        Me.MenuItemExport = New System.Windows.Forms.MenuItem()
        Me.MenuItemMailSetup = New System.Windows.Forms.MenuItem()
        Me.MenuItemQuit = New System.Windows.Forms.MenuItem()
        Me.MenuItemOption = New System.Windows.Forms.MenuItem()
        Me.MenuItemTimer = New System.Windows.Forms.MenuItem()
        Me.MenuItemStart = New System.Windows.Forms.MenuItem()
        Me.MenuItemPref = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItemPraise = New System.Windows.Forms.MenuItem()
        Me.MenuItemHowToPray = New System.Windows.Forms.MenuItem()
        Me.MenuItemKnowGod = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItemWeb = New System.Windows.Forms.MenuItem()
        Me.MenuItemPCPray = New System.Windows.Forms.MenuItem()
        Me.MenuItemHelp = New System.Windows.Forms.MenuItem()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItemShow = New System.Windows.Forms.MenuItem()
        Me.MenuItemSleep = New System.Windows.Forms.MenuItem()
        Me.MenuItemExit = New System.Windows.Forms.MenuItem()
        Me.Timer1 = New System.Timers.Timer()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxView = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxTimer = New System.Windows.Forms.ComboBox()
        Me.DataGrid1 = New System.Windows.Forms.DataGrid()
        Me.DataGrid2 = New System.Windows.Forms.DataGrid()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.lblPraiseBox = New System.Windows.Forms.Label()
        Me.TxtBoxPraise = New System.Windows.Forms.TextBox()
        Me.lblAnswerBox = New System.Windows.Forms.Label()
        Me.TxtBoxAnswered = New System.Windows.Forms.TextBox()
        Me.btnAddReq = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.Sleep = New System.Windows.Forms.Button()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.StatBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.StatBarPanel3 = New System.Windows.Forms.StatusBarPanel()
        Me.StatBarPanel4 = New System.Windows.Forms.StatusBarPanel()
        Me.StatBarPanel5 = New System.Windows.Forms.StatusBarPanel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        CType(Me.DsRequests1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PraiseSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopicAdd1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Answered1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewReq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewAns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatBarPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatBarPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=PCPray.mdb"
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT RequestID, PrayChk, Request, Topic, PCount, LastDatePray, LastTimePray, Priority, Answered, ReqDate, ReqMemo FROM Requests"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Requests (PrayChk, Request, Topic, PCount, LastDatePray, LastTimePray, Priority, Answered, ReqDate, ReqMemo) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PrayChk", System.Data.OleDb.OleDbType.Boolean, 2, "PrayChk"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Request", System.Data.OleDb.OleDbType.VarWChar, 255, "Request"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Topic", System.Data.OleDb.OleDbType.VarWChar, 50, "Topic"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PCount", System.Data.OleDb.OleDbType.Integer, 0, "PCount"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LastDatePray", System.Data.OleDb.OleDbType.VarWChar, 50, "LastDatePray"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LastTimePray", System.Data.OleDb.OleDbType.VarWChar, 50, "LastTimePray"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Priority", System.Data.OleDb.OleDbType.Boolean, 2, "Priority"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Answered", System.Data.OleDb.OleDbType.Boolean, 2, "Answered"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReqDate", System.Data.OleDb.OleDbType.VarWChar, 50, "ReqDate"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReqMemo", System.Data.OleDb.OleDbType.LongVarWChar, 0, "ReqMemo"))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Requests SET PrayChk = ?, Request = ?, Topic = ?, PCount = ?, LastDatePray = ?, LastTimePray = ?, Priority = ?, Answered = ?, ReqDate = ?, ReqMemo = ? WHERE (RequestID = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PrayChk", System.Data.OleDb.OleDbType.Boolean, 2, "PrayChk"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Request", System.Data.OleDb.OleDbType.VarWChar, 255, "Request"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Topic", System.Data.OleDb.OleDbType.VarWChar, 50, "Topic"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PCount", System.Data.OleDb.OleDbType.Integer, 0, "PCount"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LastDatePray", System.Data.OleDb.OleDbType.VarWChar, 50, "LastDatePray"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LastTimePray", System.Data.OleDb.OleDbType.VarWChar, 50, "LastTimePray"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Priority", System.Data.OleDb.OleDbType.Boolean, 2, "Priority"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Answered", System.Data.OleDb.OleDbType.Boolean, 2, "Answered"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReqDate", System.Data.OleDb.OleDbType.VarWChar, 50, "ReqDate"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReqMemo", System.Data.OleDb.OleDbType.LongVarWChar, 0, "ReqMemo"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RequestID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RequestID", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Requests WHERE (RequestID = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RequestID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RequestID", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT AnswerID, Request, AnswerDate, Topic, PCount, OrigDate, ReqMemo FROM Answers"
        Me.OleDbSelectCommand4.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO Answers (Request, AnswerDate, Topic, PCount, OrigDate, ReqMemo) VALUES (?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Request", System.Data.OleDb.OleDbType.VarWChar, 255, "Request"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AnswerDate", System.Data.OleDb.OleDbType.VarWChar, 50, "AnswerDate"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Topic", System.Data.OleDb.OleDbType.VarWChar, 50, "Topic"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PCount", System.Data.OleDb.OleDbType.Integer, 0, "PCount"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OrigDate", System.Data.OleDb.OleDbType.VarWChar, 50, "OrigDate"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReqMemo", System.Data.OleDb.OleDbType.LongVarWChar, 0, "ReqMemo"))
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE Answers SET Request = ?, AnswerDate = ?, Topic = ?, PCount = ?, OrigDate = ?, ReqMemo = ? WHERE (AnswerID = ?)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Request", System.Data.OleDb.OleDbType.VarWChar, 255, "Request"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AnswerDate", System.Data.OleDb.OleDbType.VarWChar, 50, "AnswerDate"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Topic", System.Data.OleDb.OleDbType.VarWChar, 50, "Topic"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PCount", System.Data.OleDb.OleDbType.Integer, 0, "PCount"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OrigDate", System.Data.OleDb.OleDbType.VarWChar, 50, "OrigDate"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReqMemo", System.Data.OleDb.OleDbType.LongVarWChar, 0, "ReqMemo"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AnswerID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AnswerID", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM Answers WHERE (AnswerID = ?)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AnswerID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AnswerID", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT PraiseID, Praise FROM Praise"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT Topic FROM Topics"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection1
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Requests")})
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Praise")})
        '
        'OleDbDataAdapter3
        '
        Me.OleDbDataAdapter3.SelectCommand = Me.OleDbSelectCommand3
        Me.OleDbDataAdapter3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Topics")})
        '
        'OleDbDataAdapter4
        '
        Me.OleDbDataAdapter4.DeleteCommand = Me.OleDbDeleteCommand2
        Me.OleDbDataAdapter4.InsertCommand = Me.OleDbInsertCommand2
        Me.OleDbDataAdapter4.SelectCommand = Me.OleDbSelectCommand4
        Me.OleDbDataAdapter4.UpdateCommand = Me.OleDbUpdateCommand2
        Me.OleDbDataAdapter4.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Answers")})
        '
        'DataViewReq
        '
        Me.DataViewReq.Table = Me.DsRequests1.Tables("Requests")
        '
        'DataViewAns
        '
        Me.DataViewAns.Table = Me.Answered1.Tables("Answers")
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemRequest, Me.MenuItemOption, Me.MenuItem1, Me.MenuItemHelp})
        '
        'MenuItemRequest
        '
        Me.MenuItemRequest.Index = 0
        Me.MenuItemRequest.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemSort, Me.MenuItemPrint, Me.MenuItemImpExp, Me.MenuItemQuit})
        Me.MenuItemRequest.Text = "&Requests"
        '
        'MenuItemSort
        '
        Me.MenuItemSort.Index = 0
        Me.MenuItemSort.Text = "&Sort Requests"
        '
        'MenuItemPrint
        '
        Me.MenuItemPrint.Index = 1
        Me.MenuItemPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemPrntAll, Me.MenuItemPrntReq, Me.MenuItemPrntAns})
        Me.MenuItemPrint.Text = "&Print"
        '
        'MenuItemPrntAll
        '
        Me.MenuItemPrntAll.Index = 0
        Me.MenuItemPrntAll.Text = "&All Requests and Answered Prayers"
        '
        'MenuItemPrntReq
        '
        Me.MenuItemPrntReq.Index = 1
        Me.MenuItemPrntReq.Text = "Current &Requests"
        '
        'MenuItemPrntAns
        '
        Me.MenuItemPrntAns.Index = 2
        Me.MenuItemPrntAns.Text = "A&nswered Prayers"
        '
        'MenuItemImpExp
        '
        Me.MenuItemImpExp.Index = 2
        Me.MenuItemImpExp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemImport, Me.MenuItemExport, Me.MenuItemMailSetup})
        Me.MenuItemImpExp.Text = "&Import / Export"
        '
        'MenuItemImport
        '
        Me.MenuItemImport.Index = 0
        Me.MenuItemImport.Text = "&Import Requests"
        '
        'MenuItemExport
        '
        Me.MenuItemExport.Index = 1
        Me.MenuItemExport.Text = "&Export Requests"
        '
        'MenuItemMailSetup
        '
        Me.MenuItemMailSetup.Index = 2
        Me.MenuItemMailSetup.Text = "&Mail Setup"
        '
        'MenuItemQuit
        '
        Me.MenuItemQuit.Index = 3
        Me.MenuItemQuit.Text = "&Quit"
        '
        'MenuItemOption
        '
        Me.MenuItemOption.Index = 1
        Me.MenuItemOption.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemTimer, Me.MenuItemStart, Me.MenuItemPref})
        Me.MenuItemOption.Text = "&Options"
        '
        'MenuItemTimer
        '
        Me.MenuItemTimer.Checked = True
        Me.MenuItemTimer.Index = 0
        Me.MenuItemTimer.Text = "Prayer &Timer On"
        '
        'MenuItemStart
        '
        Me.MenuItemStart.Checked = True
        Me.MenuItemStart.Index = 1
        Me.MenuItemStart.Text = "&Start Full Screen"
        '
        'MenuItemPref
        '
        Me.MenuItemPref.Index = 2
        Me.MenuItemPref.Text = "&Preferences"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 2
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemPraise, Me.MenuItemHowToPray, Me.MenuItemKnowGod, Me.MenuItem2, Me.MenuItemWeb, Me.MenuItemPCPray})
        Me.MenuItem1.Text = "Prayer &Helps"
        '
        'MenuItemPraise
        '
        Me.MenuItemPraise.Index = 0
        Me.MenuItemPraise.Text = "&Praise"
        '
        'MenuItemHowToPray
        '
        Me.MenuItemHowToPray.Index = 1
        Me.MenuItemHowToPray.Text = "&How To Pray"
        '
        'MenuItemKnowGod
        '
        Me.MenuItemKnowGod.Index = 2
        Me.MenuItemKnowGod.Text = "&Know God"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 3
        Me.MenuItem2.Text = "&Notable Prayers"
        '
        'MenuItemWeb
        '
        Me.MenuItemWeb.Index = 4
        Me.MenuItemWeb.Text = "&Web Site"
        '
        'MenuItemPCPray
        '
        Me.MenuItemPCPray.Index = 5
        Me.MenuItemPCPray.Text = "&About PC Prayer Reminder"
        '
        'MenuItemHelp
        '
        Me.MenuItemHelp.Index = 3
        Me.MenuItemHelp.Text = "&About"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenu = Me.ContextMenu1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "PC Prayer Reminder"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemShow, Me.MenuItemSleep, Me.MenuItemExit})
        '
        'MenuItemShow
        '
        Me.MenuItemShow.Index = 0
        Me.MenuItemShow.Text = "&Show"
        '
        'MenuItemSleep
        '
        Me.MenuItemSleep.Index = 1
        Me.MenuItemSleep.Text = "S&leep"
        '
        'MenuItemExit
        '
        Me.MenuItemExit.Index = 2
        Me.MenuItemExit.Text = "E&xit"
        '
        'Timer1
        '
        Me.Timer1.SynchronizingObject = Me
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "View:"
        '
        'ComboBoxView
        '
        Me.ComboBoxView.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxView.Items.AddRange(New Object() {"Prayer Requests", "Answered Prayers"})
        Me.ComboBoxView.Location = New System.Drawing.Point(48, 6)
        Me.ComboBoxView.Name = "ComboBoxView"
        Me.ComboBoxView.Size = New System.Drawing.Size(160, 21)
        Me.ComboBoxView.TabIndex = 1
        Me.ComboBoxView.Text = "Prayer Requests"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(232, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Prayer Interval:"
        '
        'ComboBoxTimer
        '
        Me.ComboBoxTimer.Items.AddRange(New Object() {"1 Minute", "5 Minutes", "15 Minutes", "30 Minutes", "45 Minutes", "1 Hour", "1.5 Hours", "2 Hours", "2.5 Hours", "3 Hours", "3.5 Hours", "4 Hours", "4.5 Hours", "5 Hours", "5.5 Hours", "6 Hours"})
        Me.ComboBoxTimer.Location = New System.Drawing.Point(328, 6)
        Me.ComboBoxTimer.Name = "ComboBoxTimer"
        Me.ComboBoxTimer.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxTimer.TabIndex = 3
        '
        'DataGrid1
        '
        Me.DataGrid1.CaptionText = "Prayer Requests"
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(8, 36)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(776, 248)
        Me.DataGrid1.TabIndex = 4
        '
        'DataGrid2
        '
        Me.DataGrid2.CaptionText = "Answered Prayers"
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid2.Location = New System.Drawing.Point(8, 36)
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.Size = New System.Drawing.Size(776, 248)
        Me.DataGrid2.TabIndex = 5
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataViewReq, "ReqMemo"))
        Me.TextBox1.Location = New System.Drawing.Point(8, 288)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(776, 56)
        Me.TextBox1.TabIndex = 6
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataViewAns, "ReqMemo"))
        Me.TextBox2.Location = New System.Drawing.Point(8, 288)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(776, 56)
        Me.TextBox2.TabIndex = 7
        '
        'lblPraiseBox
        '
        Me.lblPraiseBox.Location = New System.Drawing.Point(8, 352)
        Me.lblPraiseBox.Name = "lblPraiseBox"
        Me.lblPraiseBox.Size = New System.Drawing.Size(380, 16)
        Me.lblPraiseBox.TabIndex = 8
        Me.lblPraiseBox.Text = "Praise and Thanksgiving"
        '
        'TxtBoxPraise
        '
        Me.TxtBoxPraise.Location = New System.Drawing.Point(8, 368)
        Me.TxtBoxPraise.Multiline = True
        Me.TxtBoxPraise.Name = "TxtBoxPraise"
        Me.TxtBoxPraise.ReadOnly = True
        Me.TxtBoxPraise.Size = New System.Drawing.Size(380, 72)
        Me.TxtBoxPraise.TabIndex = 9
        '
        'lblAnswerBox
        '
        Me.lblAnswerBox.Location = New System.Drawing.Point(404, 352)
        Me.lblAnswerBox.Name = "lblAnswerBox"
        Me.lblAnswerBox.Size = New System.Drawing.Size(380, 16)
        Me.lblAnswerBox.TabIndex = 10
        Me.lblAnswerBox.Text = "An Answered Prayer"
        '
        'TxtBoxAnswered
        '
        Me.TxtBoxAnswered.Location = New System.Drawing.Point(404, 368)
        Me.TxtBoxAnswered.Multiline = True
        Me.TxtBoxAnswered.Name = "TxtBoxAnswered"
        Me.TxtBoxAnswered.ReadOnly = True
        Me.TxtBoxAnswered.Size = New System.Drawing.Size(380, 72)
        Me.TxtBoxAnswered.TabIndex = 11
        '
        'btnAddReq
        '
        Me.btnAddReq.Location = New System.Drawing.Point(8, 452)
        Me.btnAddReq.Name = "btnAddReq"
        Me.btnAddReq.Size = New System.Drawing.Size(120, 32)
        Me.btnAddReq.TabIndex = 12
        Me.btnAddReq.Text = "Add Request"
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(136, 452)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(120, 32)
        Me.btnUpdate.TabIndex = 13
        Me.btnUpdate.Text = "Update"
        '
        'Sleep
        '
        Me.Sleep.Location = New System.Drawing.Point(664, 452)
        Me.Sleep.Name = "Sleep"
        Me.Sleep.Size = New System.Drawing.Size(120, 32)
        Me.Sleep.TabIndex = 14
        Me.Sleep.Text = "Sleep"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 492)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatBarPanel1, Me.StatBarPanel2, Me.StatBarPanel3, Me.StatBarPanel4, Me.StatBarPanel5})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(792, 22)
        Me.StatusBar1.TabIndex = 15
        '
        'StatBarPanel1
        '
        Me.StatBarPanel1.Width = 110
        '
        'StatBarPanel2
        '
        Me.StatBarPanel2.Width = 150
        '
        'StatBarPanel3
        '
        Me.StatBarPanel3.Width = 200
        '
        'StatBarPanel4
        '
        Me.StatBarPanel4.Width = 150
        '
        'StatBarPanel5
        '
        Me.StatBarPanel5.Width = 170
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(264, 460)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.TabIndex = 16
        Me.TextBox3.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(376, 460)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.RichTextBox1.TabIndex = 17
        Me.RichTextBox1.Visible = False
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 514)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBoxView)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBoxTimer)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.DataGrid2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.lblPraiseBox)
        Me.Controls.Add(Me.TxtBoxPraise)
        Me.Controls.Add(Me.lblAnswerBox)
        Me.Controls.Add(Me.TxtBoxAnswered)
        Me.Controls.Add(Me.btnAddReq)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.Sleep)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "PC Prayer Reminder"
        CType(Me.DsRequests1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PraiseSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopicAdd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Answered1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewReq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewAns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatBarPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatBarPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

    Dim PraiseText As String
    Dim txtRGBVal As String
    ''' <summary>
    ''' Color.FromArgb, reachable unqualified through the System.Drawing.Color import, takes alpha,
    ''' red, green and blue in that order, each 0 to 255, and raises ArgumentException for a value
    ''' outside that range.
    ''' </summary>
    Dim Opaque As Integer 'vals for color into string
    Dim RVal As Integer
    Dim GVal As Integer
    Dim BVal As Integer
    Dim DG1Red1 As Integer 'Vals for grid color*******
    Dim DG1Green1 As Integer
    Dim DG1Blue1 As Integer
    Dim DG1RedAlt As Integer 'Alternate row color
    Dim DG1GreenAlt As Integer
    Dim DG1BlueAlt As Integer
    Dim DGGridLine As Boolean 'Show grid lines
    ''' <summary>
    ''' These data sets and tables have no initializer and stay Nothing until assigned, so code
    ''' reading them must run after they are filled.
    ''' </summary>
    Dim dsRequest As DataSet
    Dim tblRequest As DataTable
    Dim dsTopics As DataSet
    Dim tblTopics As DataTable
    Dim dsAnswers As DataSet
    Dim tblAnswers As DataTable
    ''' <summary>
    ''' Field initializers run after MyBase.New and before InitializeComponent. These style objects
    ''' exist before any grid does and show nothing until they are added to a grid's TableStyles.
    ''' </summary>
    Dim Grid1TableStyle As New System.Windows.Forms.DataGridTableStyle
    ''' <summary>
    ''' The Requests table has three Boolean columns, PrayChk, Priority and Answered, which a
    ''' DataGridBoolColumn draws as check boxes. A column style shows data only once its MappingName
    ''' names a column and it sits in the table style's GridColumnStyles.
    ''' </summary>
    Dim Grid1ColStyle1 As New System.Windows.Forms.DataGridBoolColumn
    Dim Grid1ColStyle5 As New System.Windows.Forms.DataGridTextBoxColumn
    Dim Grid1ColStyle6 As New System.Windows.Forms.DataGridBoolColumn
    Dim Grid1ColStyle7 As New System.Windows.Forms.DataGridBoolColumn
    ''' <summary>
    ''' A table style applies only when its MappingName equals the bound table's name, which is
    ''' Answers for the table behind DataViewAns.
    ''' </summary>
    Dim Grid2TableStyle As New System.Windows.Forms.DataGridTableStyle
    Dim response As Integer
    Dim IPrayed As Integer
    Dim RequestPrint As Integer
    Dim SomethingToPrint As Boolean
    ''' <summary>
    ''' These print objects are created once per form. Changes to the page settings or font last for
    ''' the form's lifetime unless the fields are reassigned.
    ''' </summary>
    Dim PrintPageSettings As New System.Drawing.Printing.PageSettings
    Dim StringToPrint As String
    ''' <summary>
    ''' Font holds a GDI handle and is not released by the components container.
    ''' </summary>
    Dim PrintFont As New Font("Times", 12)
    ''' <summary>
    ''' WithEvents fields declared outside the designer region still bind Handles clauses. Assigning
    ''' a new object to one moves its handlers to the new instance.
    ''' </summary>
    Friend WithEvents TxtBoxAnswered As System.Windows.Forms.TextBox
    Friend WithEvents MenuItemSort As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' TextBox1 binds through this view of the Requests table, so sorting or filtering the view
    ''' changes which memo it shows without altering the table.
    ''' </summary>
    Friend WithEvents DataViewReq As System.Data.DataView
    ''' <summary>
    ''' DsRequests1 is a typed data set. Its table and column names come from its own schema.
    ''' </summary>
    Friend WithEvents DsRequests1 As PCPray_Version_1_0.DSRequests
    Friend WithEvents btnAddReq As System.Windows.Forms.Button
    Friend WithEvents lblAnswerBox As System.Windows.Forms.Label
    Friend WithEvents lblPraiseBox As System.Windows.Forms.Label
    Friend WithEvents StatBarPanel3 As System.Windows.Forms.StatusBarPanel
    ''' <summary>
    ''' The default DropDown style lets the user type any text besides the sixteen listed intervals.
    ''' Timer1.Interval counts milliseconds, so 1.5 Hours is 90 × 60,000 = 5,400,000.
    ''' </summary>
    Friend WithEvents ComboBoxTimer As System.Windows.Forms.ComboBox
    Friend WithEvents MenuItemQuit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemKnowGod As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPref As System.Windows.Forms.MenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Timers.Timer
    Friend WithEvents StatBarPanel5 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents DGridTxtBoxColLastDate2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DGridTxtBoxColCount2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DGridTxtBoxColReqDate2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DGridTxtBoxColAnsDate2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DGridTxtBoxColTopic2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DGridTxtBoxColReq2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemWeb As System.Windows.Forms.MenuItem
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItemPCPray As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemImpExp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStart As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' RequestID is bound from DataRowVersion.Original, so the stored record is still found even
    ''' after the key was changed in memory.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TopicAdd1 As PCPray_Version_1_0.TopicAdd
    ''' <summary>
    ''' OleDb matches parameters to the question marks by position, not by name, so the ten SET
    ''' values must keep this order with Original_RequestID last.
    ''' </summary>
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents MenuItemExport As System.Windows.Forms.MenuItem
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' TextBox2 binds ReqMemo through this view and is read-only, so answered-prayer memos can be
    ''' shown but not edited there.
    ''' </summary>
    Friend WithEvents DataViewAns As System.Data.DataView
    Friend WithEvents DataGrid2 As System.Windows.Forms.DataGrid
    Friend WithEvents MenuItemPrntAns As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPrntReq As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPrntAll As System.Windows.Forms.MenuItem
    Friend WithEvents Answered1 As PCPray_Version_1_0.Answered
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItemPrint As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Only a select command is set, so this adapter can fill a Praise table, but Update raises an
    ''' error on any changed row.
    ''' </summary>
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' AnswerDate and OrigDate are text columns of up to 50 characters, so sorting on them follows
    ''' text order, not calendar order.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' The mapping renames the default source table Table to Requests, so Fill into DsRequests1
    ''' lands in its Requests table and Update uses the four Requests commands.
    ''' </summary>
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents StatBarPanel4 As System.Windows.Forms.StatusBarPanel
    ''' <summary>
    ''' Data Source is a relative file name, so which PCPray.mdb the Jet provider opens depends on
    ''' the process's current directory.
    ''' </summary>
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MenuItemMailSetup As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbDataAdapter4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MenuItemImport As System.Windows.Forms.MenuItem

End Class
