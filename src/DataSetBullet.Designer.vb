'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class DataSetBullet
    Inherits Global.System.Data.DataSet
    
    Private tableRequests As RequestsDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Requests")) Is Nothing) Then
                Me.Tables.Add(New RequestsDataTable(ds.Tables("Requests")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Requests() As RequestsDataTable
        Get
            Return Me.tableRequests
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSetBullet = CType(MyBase.Clone,DataSetBullet)
        cln.InitVars
        Return cln
    End Function
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
        ds.ReadXml(reader)
        If (Not (ds.Tables("Requests")) Is Nothing) Then
            Me.Tables.Add(New RequestsDataTable(ds.Tables("Requests")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars
    End Sub
    
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    Friend Overloads Sub InitVars()
        Me.tableRequests = CType(Me.Tables("Requests"),RequestsDataTable)
        If (Not (Me.tableRequests) Is Nothing) Then
            Me.tableRequests.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DataSetBullet"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DataSetBullet.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableRequests = New RequestsDataTable
        Me.Tables.Add(Me.tableRequests)
    End Sub
    
    Private Function ShouldSerializeRequests() As Boolean
        Return false
    End Function
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub RequestsRowChangeEventHandler(ByVal sender As Object, ByVal e As RequestsRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class RequestsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRequest As Global.System.Data.DataColumn
        
        Private columnRequestID As Global.System.Data.DataColumn
        
        Private columnLastDatePray As Global.System.Data.DataColumn
        
        Private columnLastTimePray As Global.System.Data.DataColumn
        
        Private columnPCount As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("Requests")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (Not (table.CaseSensitive = table.DataSet.CaseSensitive)) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (Not (table.Locale.ToString = table.DataSet.Locale.ToString)) Then
                Me.Locale = table.Locale
            End If
            If (Not (table.Namespace = table.DataSet.Namespace)) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property RequestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequest
            End Get
        End Property
        
        Friend ReadOnly Property RequestIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequestID
            End Get
        End Property
        
        Friend ReadOnly Property LastDatePrayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastDatePray
            End Get
        End Property
        
        Friend ReadOnly Property LastTimePrayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastTimePray
            End Get
        End Property
        
        Friend ReadOnly Property PCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCount
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As RequestsRow
            Get
                Return CType(Me.Rows(index),RequestsRow)
            End Get
        End Property
        
        Public Event RequestsRowChanging As RequestsRowChangeEventHandler
        
        Public Event RequestsRowDeleting As RequestsRowChangeEventHandler
        
        Public Event RequestsRowDeleted As RequestsRowChangeEventHandler
        
        Public Event RequestsRowChanged As RequestsRowChangeEventHandler
        
        Public Overloads Sub AddRequestsRow(ByVal row As RequestsRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddRequestsRow(ByVal Request As String, ByVal LastDatePray As String, ByVal LastTimePray As String, ByVal PCount As Short) As RequestsRow
            Dim rowRequestsRow As RequestsRow = CType(Me.NewRow,RequestsRow)
            rowRequestsRow.ItemArray = New Object() {Request, Nothing, LastDatePray, LastTimePray, PCount}
            Me.Rows.Add(rowRequestsRow)
            Return rowRequestsRow
        End Function
        
        Public Function FindByRequestID(ByVal RequestID As Integer) As RequestsRow
            Return CType(Me.Rows.Find(New Object() {RequestID}),RequestsRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RequestsDataTable = CType(MyBase.Clone,RequestsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RequestsDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnRequest = MyBase.Columns("Request")
            Me.columnRequestID = MyBase.Columns("RequestID")
            Me.columnLastDatePray = MyBase.Columns("LastDatePray")
            Me.columnLastTimePray = MyBase.Columns("LastTimePray")
            Me.columnPCount = MyBase.Columns("PCount")
        End Sub
        
        Private Sub InitClass()
            Me.columnRequest = New Global.System.Data.DataColumn("Request", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequest)
            Me.columnRequestID = New Global.System.Data.DataColumn("RequestID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestID)
            Me.columnLastDatePray = New Global.System.Data.DataColumn("LastDatePray", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastDatePray)
            Me.columnLastTimePray = New Global.System.Data.DataColumn("LastTimePray", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastTimePray)
            Me.columnPCount = New Global.System.Data.DataColumn("PCount", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRequestID}, true))
            Me.columnRequestID.AutoIncrement = true
            Me.columnRequestID.AllowDBNull = false
            Me.columnRequestID.Unique = true
        End Sub
        
        Public Function NewRequestsRow() As RequestsRow
            Return CType(Me.NewRow,RequestsRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RequestsRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RequestsRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RequestsRowChangedEvent) Is Nothing) Then
                RaiseEvent RequestsRowChanged(Me, New RequestsRowChangeEvent(CType(e.Row,RequestsRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RequestsRowChangingEvent) Is Nothing) Then
                RaiseEvent RequestsRowChanging(Me, New RequestsRowChangeEvent(CType(e.Row,RequestsRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RequestsRowDeletedEvent) Is Nothing) Then
                RaiseEvent RequestsRowDeleted(Me, New RequestsRowChangeEvent(CType(e.Row,RequestsRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RequestsRowDeletingEvent) Is Nothing) Then
                RaiseEvent RequestsRowDeleting(Me, New RequestsRowChangeEvent(CType(e.Row,RequestsRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveRequestsRow(ByVal row As RequestsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class RequestsRow
        Inherits Global.System.Data.DataRow
        
        Private tableRequests As RequestsDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRequests = CType(Me.Table,RequestsDataTable)
        End Sub
        
        Public Property Request() As String
            Get
                Try 
                    Return CType(Me(Me.tableRequests.RequestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequests.RequestColumn) = value
            End Set
        End Property
        
        Public Property RequestID() As Integer
            Get
                Return CType(Me(Me.tableRequests.RequestIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRequests.RequestIDColumn) = value
            End Set
        End Property
        
        Public Property LastDatePray() As String
            Get
                Try 
                    Return CType(Me(Me.tableRequests.LastDatePrayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequests.LastDatePrayColumn) = value
            End Set
        End Property
        
        Public Property LastTimePray() As String
            Get
                Try 
                    Return CType(Me(Me.tableRequests.LastTimePrayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequests.LastTimePrayColumn) = value
            End Set
        End Property
        
        Public Property PCount() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRequests.PCountColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRequests.PCountColumn) = value
            End Set
        End Property
        
        Public Function IsRequestNull() As Boolean
            Return Me.IsNull(Me.tableRequests.RequestColumn)
        End Function
        
        Public Sub SetRequestNull()
            Me(Me.tableRequests.RequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLastDatePrayNull() As Boolean
            Return Me.IsNull(Me.tableRequests.LastDatePrayColumn)
        End Function
        
        Public Sub SetLastDatePrayNull()
            Me(Me.tableRequests.LastDatePrayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLastTimePrayNull() As Boolean
            Return Me.IsNull(Me.tableRequests.LastTimePrayColumn)
        End Function
        
        Public Sub SetLastTimePrayNull()
            Me(Me.tableRequests.LastTimePrayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPCountNull() As Boolean
            Return Me.IsNull(Me.tableRequests.PCountColumn)
        End Function
        
        Public Sub SetPCountNull()
            Me(Me.tableRequests.PCountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class RequestsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RequestsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As RequestsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As RequestsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
