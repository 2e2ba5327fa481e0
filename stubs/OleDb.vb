' Stand-in for the Jet OleDb provider (System.Data.OleDb), which Mono does not implement.
' It is compiled into the program and hands the work to SQLite through Mono.Data.Sqlite: the
' Data Source file of the Jet connection string is opened as a SQLite database. Only the members
' that the program calls are here.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Inner As New SqliteConnection()

        ''' <summary>
        ''' Takes a Jet connection string. As Jet does, opening fails when the file is missing.
        ''' </summary>
        Public WriteOnly Property ConnectionString() As String
            Set(ByVal value As String)
                Dim jet As New System.Data.Common.DbConnectionStringBuilder()
                jet.ConnectionString = value
                Inner.ConnectionString = "Data Source=" & CStr(jet("Data Source")) & ";FailIfMissing=True"
            End Set
        End Property

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Inner As New SqliteCommand()
        Private ReadOnly ParameterList As New OleDbParameterCollection(Inner)

        Public WriteOnly Property CommandText() As String
            Set(ByVal value As String)
                Inner.CommandText = value
            End Set
        End Property

        Public WriteOnly Property Connection() As OleDbConnection
            Set(ByVal value As OleDbConnection)
                Inner.Connection = value.Inner
            End Set
        End Property

        Public ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return ParameterList
            End Get
        End Property
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly Command As SqliteCommand

        Friend Sub New(ByVal command As SqliteCommand)
            Me.Command = command
        End Sub

        ''' <summary>
        ''' Jet binds each ? marker by position, and SQLite does the same for parameters that have
        ''' no name, so the parameter is added unnamed, its type taken from its value.
        ''' </summary>
        Public Function Add(ByVal value As OleDbParameter) As OleDbParameter
            Command.Parameters.Add(New SqliteParameter(DbType.Object, value.SourceColumn, value.SourceVersion))
            Return value
        End Function
    End Class

    Public Class OleDbParameter
        Friend ReadOnly SourceColumn As String
        Friend ReadOnly SourceVersion As DataRowVersion = DataRowVersion.Current

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
            Me.SourceColumn = sourceColumn
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
        End Sub
    End Class

    ''' <summary>
    ''' DbDataAdapter does the filling and updating; each command is handed on as its SQLite one.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits System.Data.Common.DbDataAdapter

        Public Shadows WriteOnly Property SelectCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value.Inner
            End Set
        End Property

        Public Shadows WriteOnly Property InsertCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value.Inner
            End Set
        End Property

        Public Shadows WriteOnly Property UpdateCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value.Inner
            End Set
        End Property

        Public Shadows WriteOnly Property DeleteCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value.Inner
            End Set
        End Property
    End Class

End Namespace
