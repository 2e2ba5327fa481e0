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

    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents StatBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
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
    Friend WithEvents TxtBoxPraise As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxView As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DGridTxtBoxColID2 As System.Windows.Forms.DataGridTextBoxColumn
#End Region

    Dim PraiseText As String
    Dim txtRGBVal As String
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
    Dim Grid1ColStyle1 As New System.Windows.Forms.DataGridBoolColumn
    Dim Grid1ColStyle5 As New System.Windows.Forms.DataGridTextBoxColumn
    Dim Grid1ColStyle6 As New System.Windows.Forms.DataGridBoolColumn
    Dim Grid1ColStyle7 As New System.Windows.Forms.DataGridBoolColumn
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
    Friend WithEvents DataViewReq As System.Data.DataView
    ''' <summary>
    ''' DsRequests1 is a typed data set. Its table and column names come from its own schema.
    ''' </summary>
    Friend WithEvents DsRequests1 As PCPray_Version_1_0.DSRequests
    Friend WithEvents btnAddReq As System.Windows.Forms.Button
    Friend WithEvents lblAnswerBox As System.Windows.Forms.Label
    Friend WithEvents lblPraiseBox As System.Windows.Forms.Label
    Friend WithEvents StatBarPanel3 As System.Windows.Forms.StatusBarPanel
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
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TopicAdd1 As PCPray_Version_1_0.TopicAdd
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents MenuItemExport As System.Windows.Forms.MenuItem
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents DataViewAns As System.Data.DataView
    Friend WithEvents DataGrid2 As System.Windows.Forms.DataGrid
    Friend WithEvents MenuItemPrntAns As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPrntReq As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPrntAll As System.Windows.Forms.MenuItem
    Friend WithEvents Answered1 As PCPray_Version_1_0.Answered
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItemPrint As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents StatBarPanel4 As System.Windows.Forms.StatusBarPanel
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
