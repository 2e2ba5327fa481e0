Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one thread with a message loop, as the program itself does, and
''' answers the dialogs they open. Each test starts the program on a fresh copy of the shipped
''' database in a folder of its own.
''' </summary>
Friend Module Program
    Private ReadOnly Started As New ManualResetEvent(False)
    Private Host As Form
    Private ReadOnly Expected As New Queue(Of KeyValuePair(Of String, Action(Of Form)))
    Private WithEvents Watch As System.Windows.Forms.Timer

    Private Sub StartFormsThread()
        Dim ui As New Thread(Sub()
                                 Host = New Form()
                                 Dim handle As IntPtr = Host.Handle
                                 Watch = New System.Windows.Forms.Timer() With {.Interval = 50, .Enabled = True}
                                 Started.Set()
                                 Application.Run()
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Started.WaitOne()
    End Sub

    ''' <summary>
    ''' Runs a step on the forms' thread, as a click would.
    ''' </summary>
    Sub Run(ByVal stepToRun As Action)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        If Host Is Nothing Then StartFormsThread()
        AnswerFailure = Nothing
        Host.BeginInvoke(New MethodInvoker(Sub()
                                               Try
                                                   stepToRun()
                                               Catch ex As Exception
                                                   failure = ex
                                               Finally
                                                   done.Set()
                                               End Try
                                           End Sub))
        If Not done.WaitOne(60000) Then
            Expected.Clear()
            Host.BeginInvoke(New MethodInvoker(AddressOf CloseDialogs))
            done.WaitOne(10000)
            Throw New TimeoutException("a window was left open")
        End If
        Dim waited As Integer = 0
        Do While Expected.Count > 0 And waited < 300
            Thread.Sleep(100)
            waited += 1
        Loop
        If failure Is Nothing Then failure = AnswerFailure
        If failure IsNot Nothing Then
            Throw New Exception(failure.Message, failure)
        End If
        Assert.True(Expected.Count = 0, "this window never opened: " & If(Expected.Count > 0, Expected.Peek().Key, ""))
    End Sub

    Private Sub CloseDialogs()
        For Each window As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            If window.Modal Then window.DialogResult = DialogResult.Cancel
        Next
    End Sub

    Function Run(Of T)(ByVal stepToRun As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = stepToRun())
        Return result
    End Function

    ''' <summary>
    ''' The next window titled so, when it opens, is answered by the given step.
    ''' </summary>
    Sub Answer(ByVal title As String, ByVal answerStep As Action(Of Form))
        Expected.Enqueue(New KeyValuePair(Of String, Action(Of Form))(title, answerStep))
    End Sub

    ''' <summary>
    ''' The texts of the message boxes answered so far.
    ''' </summary>
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>
    ''' A message box or dialog that only needs its OK button; a message box's text is kept in
    ''' Messages (Mono's message box keeps it in the field msgbox_text).
    ''' </summary>
    Sub AnswerOK(ByVal title As String)
        Answer(title, Sub(dialog)
                          Dim text As Reflection.FieldInfo = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                          If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(dialog)))
                          Click(dialog, "OK")
                      End Sub)
    End Sub

    Private AnswerFailure As Exception
    Private Answering As Boolean

    ''' <summary>
    ''' The answer runs after the tick returns, so that a dialog it opens in turn is answered too.
    ''' A failed answer is kept for Run to report, and its window is closed.
    ''' </summary>
    Private Sub Watch_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Watch.Tick
        If Expected.Count = 0 Or Answering Then Exit Sub
        For Each open As Form In Application.OpenForms
            If open.Visible AndAlso open.Text = Expected.Peek().Key Then
                Dim answerStep As Action(Of Form) = Expected.Dequeue().Value
                Dim window As Form = open
                Answering = True
                Host.BeginInvoke(New MethodInvoker(Sub()
                                                       Answering = False
                                                       Try
                                                           answerStep(window)
                                                       Catch ex As Exception
                                                           AnswerFailure = ex
                                                           window.DialogResult = DialogResult.Cancel
                                                       End Try
                                                   End Sub))
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clicks the button with this text, wherever it stands in the window.
    ''' </summary>
    Sub Click(ByVal window As Control, ByVal text As String)
        Find(Of Button)(window, Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Sub

    Function Find(Of T As Control)(ByVal window As Control, ByVal match As Func(Of T, Boolean)) As T
        For Each child As Control In window.Controls
            Dim found As T = TryCast(child, T)
            If found IsNot Nothing AndAlso match(found) Then Return found
            found = Find(Of T)(child, match)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Types a path into a file dialog and confirms it.
    ''' </summary>
    Sub ChooseFile(ByVal dialog As Form, ByVal path As String)
        Find(Of ComboBox)(dialog, Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        Click(dialog, If(dialog.Text = "Open", "Open", "Save"))
    End Sub

    ''' <summary>
    ''' A new data folder holding the database made from the shipped PCPray.sql, set as the
    ''' program's data folder.
    ''' </summary>
    Function NewDataFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "pcpray-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Query(folder, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PCPray.sql")))
        Run(Sub() PCPray_Version_1_0.PCPray.CurrentDir = folder & "\")
        Return folder
    End Function

    ''' <summary>
    ''' Starts the main window on a new data folder, or on the given one.
    ''' </summary>
    Function StartProgram(Optional ByVal folder As String = Nothing) As Form1
        If folder Is Nothing Then
            NewDataFolder()
        End If
        Messages.Clear()
        Return Run(Function()
                       PCPray_Version_1_0.PCPray.CurrentDir = If(folder, Program.Folder()) & "\"
                       Dim main As New Form1()
                       main.Show()
                       Return main
                   End Function)
    End Function

    ''' <summary>
    ''' Runs SQL on the data folder's database and gives the first value it returns.
    ''' </summary>
    Function Query(ByVal folder As String, ByVal sql As String) As Object
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(folder, "PCPray.mdb"))
            connection.Open()
            Using command As Mono.Data.Sqlite.SqliteCommand = connection.CreateCommand()
                command.CommandText = sql
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Function Folder() As String
        Return PCPray_Version_1_0.PCPray.CurrentDir.TrimEnd("\"c)
    End Function
End Module
