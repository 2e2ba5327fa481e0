''' <summary>
''' A grid column whose cells are edited through a hosted control, such as a ComboBox. The control
''' is laid over the cell being edited, showing the cell's value in its value property; the change
''' event marks the edit, and Commit writes the value back to the row. Cells not being edited are
''' painted as text.
''' </summary>
Public Class DataGridControlColumn
    Inherits System.Windows.Forms.DataGridColumnStyle

    Private ReadOnly HostedControl As Control
    Private ReadOnly ValueProp As System.Reflection.PropertyInfo
    Private ReadOnly ControlWidth As Integer
    Private ReadOnly RowHeight As Integer
    ''' <summary>
    ''' Stays -1 until the first Edit; Commit writes only when its row equals the row that Edit last
    ''' loaded.
    ''' </summary>
    Private EditRow As Integer = -1
    ''' <summary>
    ''' Set only by the control's change event while the control is shown, and cleared by Edit,
    ''' Commit and Abort.
    ''' </summary>
    Private Changed As Boolean

    Public Sub New(ByVal controlType As Type, ByVal valueProperty As String, ByVal changedEvent As String, ByVal controlWidth As Integer, ByVal controlHeight As Integer, ByVal rowHeight As Integer)
        MyBase.New()
        ' The type needs a public parameterless constructor and must be a Control, or this cast
        ' fails.
        HostedControl = CType(Activator.CreateInstance(controlType), Control)
        HostedControl.Size = New Size(controlWidth, controlHeight)
        HostedControl.Visible = False
        ValueProp = controlType.GetProperty(valueProperty)
        ' The value property and change event are found by name at run time; if the type has no
        ' event of that name, GetEvent gives Nothing and the constructor throws.
        controlType.GetEvent(changedEvent).AddEventHandler(HostedControl, New EventHandler(AddressOf ControlValueChanged))
        Me.ControlWidth = controlWidth
        Me.RowHeight = rowHeight
    End Sub

    Public ReadOnly Property InnerControl() As Control
        Get
            Return HostedControl
        End Get
    End Property

    Private Sub ControlValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        If HostedControl.Visible Then
            Changed = True
            ' Tells the grid this cell is being edited, so it will later call Commit or Abort.
            ColumnStartedEditing(HostedControl)
        End If
    End Sub

    Protected Overrides Sub SetDataGridInColumn(ByVal value As DataGrid)
        MyBase.SetDataGridInColumn(value)
        ' The control sits in the grid's own Controls so it draws over the cells, and it follows
        ' the column to another grid.
        If Not (HostedControl.Parent Is Nothing) Then
            HostedControl.Parent.Controls.Remove(HostedControl)
        End If
        If Not (value Is Nothing) Then
            value.Controls.Add(HostedControl)
        End If
    End Sub

    Protected Overloads Overrides Sub Edit(ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal bounds As Rectangle, ByVal [readOnly] As Boolean, ByVal instantText As String, ByVal cellIsVisible As Boolean)
        EditRow = rowNum
        ValueProp.SetValue(HostedControl, CellText(source, rowNum), Nothing)
        Changed = False
        ' The control is shown only for a visible cell when neither this call nor the column is
        ' read-only; otherwise the value is loaded but the control stays hidden.
        If cellIsVisible And Not [readOnly] And Not Me.ReadOnly Then
            ' The width is at least ControlWidth: a 60-pixel cell with ControlWidth 120 gets a
            ' 120-pixel control spilling over the next column, while the height follows the cell.
            HostedControl.Bounds = New Rectangle(bounds.X, bounds.Y, Math.Max(bounds.Width, ControlWidth), bounds.Height)
            HostedControl.Visible = True
            HostedControl.BringToFront()
            HostedControl.Focus()
        Else
            HostedControl.Visible = False
        End If
    End Sub

    Protected Overrides Function Commit(ByVal dataSource As CurrencyManager, ByVal rowNum As Integer) As Boolean
        ' Example: Edit on row 2 then Commit on row 3 writes nothing. True is returned either way,
        ' so the grid never keeps the edit open.
        If Changed And rowNum = EditRow Then
            SetColumnValueAtRow(dataSource, rowNum, ValueProp.GetValue(HostedControl, Nothing))
        End If
        Changed = False
        HostedControl.Visible = False
        Return True
    End Function

    Protected Overrides Sub Abort(ByVal rowNum As Integer)
        Changed = False
        HostedControl.Visible = False
    End Sub

    Protected Overrides Sub ConcedeFocus()
        ' This only hides the control: Changed and EditRow stay, so a later Commit for the same
        ' row still writes the value.
        HostedControl.Visible = False
    End Sub

    Protected Overrides Function GetMinimumHeight() As Integer
        Return RowHeight
    End Function

    Protected Overrides Function GetPreferredHeight(ByVal g As Graphics, ByVal value As Object) As Integer
        Return RowHeight
    End Function

    Protected Overrides Function GetPreferredSize(ByVal g As Graphics, ByVal value As Object) As Size
        Return New Size(ControlWidth, RowHeight)
    End Function

    Protected Overloads Overrides Sub Paint(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal source As CurrencyManager, ByVal rowNum As Integer)
        Paint(g, bounds, source, rowNum, False)
    End Sub

    Protected Overloads Overrides Sub Paint(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal alignToRight As Boolean)
        Paint(g, bounds, source, rowNum, Brushes.White, Brushes.Black, alignToRight)
    End Sub

    Protected Overloads Overrides Sub Paint(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal backBrush As Brush, ByVal foreBrush As Brush, ByVal alignToRight As Boolean)
        g.FillRectangle(backBrush, bounds)
        g.DrawString(CellText(source, rowNum), DataGridTableStyle.DataGrid.Font, foreBrush, New RectangleF(bounds.X + 2, bounds.Y + 2, bounds.Width - 2, bounds.Height - 2))
    End Sub

    Private Function CellText(ByVal source As CurrencyManager, ByVal rowNum As Integer) As String
        Dim value As Object = GetColumnValueAtRow(source, rowNum)
        ' A null cell shows as empty text and gives the control an empty value; anything else goes
        ' through CStr.
        If IsDBNull(value) Then
            Return ""
        End If
        Return CStr(value)
    End Function

End Class
