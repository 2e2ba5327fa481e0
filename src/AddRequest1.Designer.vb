Partial Class AddRequest1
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtBoxRequest As System.Windows.Forms.TextBox
    Friend WithEvents TxtBoxMemo As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxTopic As System.Windows.Forms.ComboBox
    Friend WithEvents ChkBoxPriority As System.Windows.Forms.CheckBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TopicAdd1 As PCPray_Version_1_0.TopicAdd

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtBoxRequest = New System.Windows.Forms.TextBox()
        Me.TxtBoxMemo = New System.Windows.Forms.TextBox()
        Me.ComboBoxTopic = New System.Windows.Forms.ComboBox()
        Me.ChkBoxPriority = New System.Windows.Forms.CheckBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.TopicAdd1 = New PCPray_Version_1_0.TopicAdd()
        CType(Me.TopicAdd1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Prayer Request:"
        '
        'TxtBoxRequest
        '
        Me.TxtBoxRequest.Location = New System.Drawing.Point(136, 14)
        Me.TxtBoxRequest.Name = "TxtBoxRequest"
        Me.TxtBoxRequest.Size = New System.Drawing.Size(320, 20)
        Me.TxtBoxRequest.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 32)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Extended Prayer Request Information:"
        '
        'TxtBoxMemo
        '
        Me.TxtBoxMemo.Location = New System.Drawing.Point(136, 46)
        Me.TxtBoxMemo.Multiline = True
        Me.TxtBoxMemo.Name = "TxtBoxMemo"
        Me.TxtBoxMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtBoxMemo.Size = New System.Drawing.Size(320, 72)
        Me.TxtBoxMemo.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Topic:"
        '
        'ComboBoxTopic
        '
        Me.ComboBoxTopic.Location = New System.Drawing.Point(136, 134)
        Me.ComboBoxTopic.Name = "ComboBoxTopic"
        Me.ComboBoxTopic.Size = New System.Drawing.Size(160, 21)
        Me.ComboBoxTopic.TabIndex = 5
        '
        'ChkBoxPriority
        '
        Me.ChkBoxPriority.Location = New System.Drawing.Point(136, 168)
        Me.ChkBoxPriority.Name = "ChkBoxPriority"
        Me.ChkBoxPriority.Size = New System.Drawing.Size(160, 24)
        Me.ChkBoxPriority.TabIndex = 6
        Me.ChkBoxPriority.Text = "Priority Request"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(136, 208)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(96, 32)
        Me.btnAdd.TabIndex = 7
        Me.btnAdd.Text = "Add"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(256, 208)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 32)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=PCPray.mdb"
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT Topic FROM Topics"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Topics")})
        '
        'AddRequest1
        '
        Me.AcceptButton = Me.btnAdd
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(472, 256)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.ChkBoxPriority)
        Me.Controls.Add(Me.ComboBoxTopic)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtBoxMemo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtBoxRequest)
        Me.Controls.Add(Me.Label1)
        Me.Name = "AddRequest1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add A Prayer Request"
        CType(Me.TopicAdd1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
