<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class DsMailInfo
    Inherits System.Data.DataSet

    Private tableEmailInfo As EmailInfoDataTable

    Public Sub New()
        MyBase.New()
        InitClass()
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("EmailInfo") Is Nothing) Then
                Tables.Add(New EmailInfoDataTable(ds.Tables("EmailInfo")))
            End If
            DataSetName = ds.DataSetName
            Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Locale = ds.Locale
            CaseSensitive = ds.CaseSensitive
            EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EmailInfo() As EmailInfoDataTable
        Get
            Return Me.tableEmailInfo
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As DsMailInfo = CType(MyBase.Clone, DsMailInfo)
        cln.InitVars()
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        Reset()
        Dim ds As System.Data.DataSet = New System.Data.DataSet
        ds.ReadXml(reader)
        If Not (ds.Tables("EmailInfo") Is Nothing) Then
            Tables.Add(New EmailInfoDataTable(ds.Tables("EmailInfo")))
        End If
        DataSetName = ds.DataSetName
        Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Locale = ds.Locale
        CaseSensitive = ds.CaseSensitive
        EnforceConstraints = ds.EnforceConstraints
        Merge(ds, False, System.Data.MissingSchemaAction.Add)
        InitVars()
    End Sub

    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    Friend Overloads Sub InitVars()
        Me.tableEmailInfo = CType(Tables("EmailInfo"), EmailInfoDataTable)
        If Not (Me.tableEmailInfo Is Nothing) Then
            Me.tableEmailInfo.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        DataSetName = "DsMailInfo"
        Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsMailInfo.xsd"
        Locale = New System.Globalization.CultureInfo("en-US")
        CaseSensitive = False
        EnforceConstraints = True
        Me.tableEmailInfo = New EmailInfoDataTable
        Tables.Add(Me.tableEmailInfo)
    End Sub

    Private Function ShouldSerializeEmailInfo() As Boolean
        Return False
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub

    Public Delegate Sub EmailInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As EmailInfoRowChangeEvent)

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class EmailInfoDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable

        Public Event EmailInfoRowChanged As EmailInfoRowChangeEventHandler
        Public Event EmailInfoRowDeleting As EmailInfoRowChangeEventHandler
        Public Event EmailInfoRowChanging As EmailInfoRowChangeEventHandler
        Public Event EmailInfoRowDeleted As EmailInfoRowChangeEventHandler

        Private columnSMTPSvr As System.Data.DataColumn
        Private columnFromAddr As System.Data.DataColumn
        Private columnSubject As System.Data.DataColumn
        Private columnBodyTxt1 As System.Data.DataColumn
        Private columnBodyTxt2 As System.Data.DataColumn
        Private columnCloseString As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("EmailInfo")
            InitClass()
        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Prefix = table.Prefix
            MinimumCapacity = table.MinimumCapacity
            DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property SMTPSvrColumn() As System.Data.DataColumn
            Get
                Return Me.columnSMTPSvr
            End Get
        End Property

        Friend ReadOnly Property FromAddrColumn() As System.Data.DataColumn
            Get
                Return Me.columnFromAddr
            End Get
        End Property

        Friend ReadOnly Property SubjectColumn() As System.Data.DataColumn
            Get
                Return Me.columnSubject
            End Get
        End Property

        Friend ReadOnly Property BodyTxt1Column() As System.Data.DataColumn
            Get
                Return Me.columnBodyTxt1
            End Get
        End Property

        Friend ReadOnly Property BodyTxt2Column() As System.Data.DataColumn
            Get
                Return Me.columnBodyTxt2
            End Get
        End Property

        Friend ReadOnly Property CloseStringColumn() As System.Data.DataColumn
            Get
                Return Me.columnCloseString
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As EmailInfoRow
            Get
                Return CType(Me.Rows(index), EmailInfoRow)
            End Get
        End Property

        Public Overloads Sub AddEmailInfoRow(ByVal row As EmailInfoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddEmailInfoRow(ByVal SMTPSvr As String, ByVal FromAddr As String, ByVal Subject As String, ByVal BodyTxt1 As String, ByVal BodyTxt2 As String, ByVal CloseString As String) As EmailInfoRow
            Dim rowEmailInfoRow As EmailInfoRow = CType(Me.NewRow, EmailInfoRow)
            rowEmailInfoRow.ItemArray = New Object() {SMTPSvr, FromAddr, Subject, BodyTxt1, BodyTxt2, CloseString}
            Me.Rows.Add(rowEmailInfoRow)
            Return rowEmailInfoRow
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As EmailInfoDataTable = CType(MyBase.Clone, EmailInfoDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New EmailInfoDataTable
        End Function

        Friend Sub InitVars()
            Me.columnSMTPSvr = Columns("SMTPSvr")
            Me.columnFromAddr = Columns("FromAddr")
            Me.columnSubject = Columns("Subject")
            Me.columnBodyTxt1 = Columns("BodyTxt1")
            Me.columnBodyTxt2 = Columns("BodyTxt2")
            Me.columnCloseString = Columns("CloseString")
        End Sub

        Private Sub InitClass()
            Me.columnSMTPSvr = New System.Data.DataColumn("SMTPSvr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnSMTPSvr)
            Me.columnFromAddr = New System.Data.DataColumn("FromAddr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnFromAddr)
            Me.columnSubject = New System.Data.DataColumn("Subject", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnSubject)
            Me.columnBodyTxt1 = New System.Data.DataColumn("BodyTxt1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnBodyTxt1)
            Me.columnBodyTxt2 = New System.Data.DataColumn("BodyTxt2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnBodyTxt2)
            Me.columnCloseString = New System.Data.DataColumn("CloseString", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnCloseString)
        End Sub

        Public Function NewEmailInfoRow() As EmailInfoRow
            Return CType(Me.NewRow, EmailInfoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New EmailInfoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(EmailInfoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EmailInfoRowChanged(Me, New EmailInfoRowChangeEvent(CType(e.Row, EmailInfoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EmailInfoRowChanging(Me, New EmailInfoRowChangeEvent(CType(e.Row, EmailInfoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EmailInfoRowDeleted(Me, New EmailInfoRowChangeEvent(CType(e.Row, EmailInfoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EmailInfoRowDeleting(Me, New EmailInfoRowChangeEvent(CType(e.Row, EmailInfoRow), e.Action))
        End Sub

        Public Sub RemoveEmailInfoRow(ByVal row As EmailInfoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class EmailInfoRow
        Inherits System.Data.DataRow

        Private tableEmailInfo As EmailInfoDataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmailInfo = CType(Me.Table, EmailInfoDataTable)
        End Sub

        Public Property SMTPSvr() As String
            Get
                Try
                    Return CType(Me(Me.tableEmailInfo.SMTPSvrColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableEmailInfo.SMTPSvrColumn) = Value
            End Set
        End Property

        Public Property FromAddr() As String
            Get
                Try
                    Return CType(Me(Me.tableEmailInfo.FromAddrColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableEmailInfo.FromAddrColumn) = Value
            End Set
        End Property

        Public Property Subject() As String
            Get
                Try
                    Return CType(Me(Me.tableEmailInfo.SubjectColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableEmailInfo.SubjectColumn) = Value
            End Set
        End Property

        Public Property BodyTxt1() As String
            Get
                Try
                    Return CType(Me(Me.tableEmailInfo.BodyTxt1Column), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableEmailInfo.BodyTxt1Column) = Value
            End Set
        End Property

        Public Property BodyTxt2() As String
            Get
                Try
                    Return CType(Me(Me.tableEmailInfo.BodyTxt2Column), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableEmailInfo.BodyTxt2Column) = Value
            End Set
        End Property

        Public Property CloseString() As String
            Get
                Try
                    Return CType(Me(Me.tableEmailInfo.CloseStringColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableEmailInfo.CloseStringColumn) = Value
            End Set
        End Property

        Public Function IsSMTPSvrNull() As Boolean
            Return Me.IsNull(Me.tableEmailInfo.SMTPSvrColumn)
        End Function

        Public Sub SetSMTPSvrNull()
            Me(Me.tableEmailInfo.SMTPSvrColumn) = System.Convert.DBNull
        End Sub

        Public Function IsFromAddrNull() As Boolean
            Return Me.IsNull(Me.tableEmailInfo.FromAddrColumn)
        End Function

        Public Sub SetFromAddrNull()
            Me(Me.tableEmailInfo.FromAddrColumn) = System.Convert.DBNull
        End Sub

        Public Function IsSubjectNull() As Boolean
            Return Me.IsNull(Me.tableEmailInfo.SubjectColumn)
        End Function

        Public Sub SetSubjectNull()
            Me(Me.tableEmailInfo.SubjectColumn) = System.Convert.DBNull
        End Sub

        Public Function IsBodyTxt1Null() As Boolean
            Return Me.IsNull(Me.tableEmailInfo.BodyTxt1Column)
        End Function

        Public Sub SetBodyTxt1Null()
            Me(Me.tableEmailInfo.BodyTxt1Column) = System.Convert.DBNull
        End Sub

        Public Function IsBodyTxt2Null() As Boolean
            Return Me.IsNull(Me.tableEmailInfo.BodyTxt2Column)
        End Function

        Public Sub SetBodyTxt2Null()
            Me(Me.tableEmailInfo.BodyTxt2Column) = System.Convert.DBNull
        End Sub

        Public Function IsCloseStringNull() As Boolean
            Return Me.IsNull(Me.tableEmailInfo.CloseStringColumn)
        End Function

        Public Sub SetCloseStringNull()
            Me(Me.tableEmailInfo.CloseStringColumn) = System.Convert.DBNull
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class EmailInfoRowChangeEvent
        Inherits System.EventArgs

        Private eventRow As EmailInfoRow
        Private eventAction As System.Data.DataRowAction

        Public Sub New(ByVal row As EmailInfoRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As EmailInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
