' A stand-in for the OLE DB classes of System.Data.OleDb, because OLE DB and its Jet provider
' can't be had under Mono here. It works on SQLite through Mono.Data.Sqlite, whose classes are
' sealed and so are wrapped. Only the members the program calls are here.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend Inner As SqliteConnection

        ''' <summary>
        ''' Only the Data Source of the connection string is kept; it names the SQLite file.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Dim builder As New Common.DbConnectionStringBuilder
            builder.ConnectionString = connectionString
            Inner = New SqliteConnection("Data Source=" & builder("Data Source").ToString & ";Version=3")
        End Sub

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend Inner As SqliteCommand

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Inner = New SqliteCommand(cmdText, connection.Inner)
        End Sub

        Friend Sub New(ByVal command As SqliteCommand)
            Inner = command
        End Sub

        ''' <summary>
        ''' SQLite binds @NAME parameters by name.
        ''' </summary>
        Public ReadOnly Property Parameters() As SqliteParameterCollection
            Get
                ' The real OleDbCommand binds parameters by their order and hands back an
                ' OleDbParameterCollection; here the SQLite collection is returned, so the order
                ' in which parameters are added does not matter.
                Return Inner.Parameters
            End Get
        End Property

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Inner.ExecuteReader)
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery
        End Function

        Public Function ExecuteScalar() As Object
            Return Inner.ExecuteScalar
        End Function
    End Class

    Public Class OleDbDataReader
        Private Inner As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Inner = reader
        End Sub

        Public Function Read() As Boolean
            Return Inner.Read
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Inner(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Object
            Get
                Return Inner(index)
            End Get
        End Property

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend Inner As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Inner = New SqliteDataAdapter(selectCommandText, selectConnection.Inner)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return Inner.Fill(dataSet)
        End Function

        Public Function Update(ByVal dataSet As DataSet) As Integer
            Return Inner.Update(dataSet)
        End Function

        ''' <summary>
        ''' The real OleDbDataAdapter lets its commands be read as well as set; here the three
        ''' command properties can only be set.
        ''' </summary>
        Public WriteOnly Property UpdateCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                Inner.UpdateCommand = value.Inner
            End Set
        End Property

        Public WriteOnly Property DeleteCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                Inner.DeleteCommand = value.Inner
            End Set
        End Property

        Public WriteOnly Property InsertCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                Inner.InsertCommand = value.Inner
            End Set
        End Property
    End Class

    Public Class OleDbCommandBuilder
        Private Inner As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Inner = New SqliteCommandBuilder(adapter.Inner)
        End Sub

        Public Function GetUpdateCommand() As OleDbCommand
            Return New OleDbCommand(Inner.GetUpdateCommand)
        End Function

        Public Function GetDeleteCommand() As OleDbCommand
            Return New OleDbCommand(Inner.GetDeleteCommand)
        End Function

        Public Function GetInsertCommand() As OleDbCommand
            Return New OleDbCommand(Inner.GetInsertCommand)
        End Function
    End Class

End Namespace
