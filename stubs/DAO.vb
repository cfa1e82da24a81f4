' A stand-in for the DAO library, because DAO is a COM library and there is no COM under Mono
' here. It works on SQLite through Mono.Data.Sqlite: a recordset holds its query's rows in a
' DataTable and writes changes back through a data adapter. Only the members the program calls
' are here.
Imports Mono.Data.Sqlite

Namespace DAO

    Public Enum RecordsetTypeEnum
        dbOpenDynaset = 2
    End Enum

    Public Enum LockTypeEnum
        dbOptimistic = 3
    End Enum

    Public Class DBEngine
        Public Function OpenDatabase(ByVal Name As String) As Database
            Return New Database(Name)
        End Function
    End Class

    Public Class Database
        Private Connection As SqliteConnection

        Friend Sub New(ByVal Name As String)
            Connection = New SqliteConnection("Data Source=" & Name & ";Version=3")
            Connection.Open()
        End Sub

        ''' <summary>
        ''' Every recordset can be read and written, whatever type and lock are asked for.
        ''' </summary>
        Public Function OpenRecordset(ByVal Name As String, ByVal Type As RecordsetTypeEnum, ByVal Options As Object, ByVal LockEdit As LockTypeEnum) As Recordset
            Return New Recordset(Name, Connection)
        End Function

        Public Sub Close()
            Connection.Close()
        End Sub
    End Class

    Public Class Recordset
        Private Adapter As SqliteDataAdapter
        Private Table As New DataTable
        Private Position As Integer
        ' The record being added, until Update puts it in the table.
        Private NewRecord As DataRow

        Friend Sub New(ByVal sql As String, ByVal Connection As SqliteConnection)
            Adapter = New SqliteDataAdapter(sql, Connection)
            Dim builder As New SqliteCommandBuilder(Adapter)
            Adapter.InsertCommand = builder.GetInsertCommand
            Adapter.UpdateCommand = builder.GetUpdateCommand
            Adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
            Adapter.Fill(Table)
            AddHandler Adapter.RowUpdated, AddressOf Adapter_RowUpdated
        End Sub

        ''' <summary>
        ''' An added record takes the key that SQLite gave it, so that it can be edited afterwards.
        ''' </summary>
        Private Sub Adapter_RowUpdated(ByVal sender As Object, ByVal e As Common.RowUpdatedEventArgs)
            If e.StatementType = StatementType.Insert Then
                e.Row(Table.PrimaryKey(0)) = New SqliteCommand("SELECT last_insert_rowid()", Adapter.SelectCommand.Connection).ExecuteScalar
            End If
        End Sub

        Public ReadOnly Property EOF() As Boolean
            Get
                Return Position >= Table.Rows.Count
            End Get
        End Property

        Public Sub MoveFirst()
            Position = 0
        End Sub

        Public Sub MoveNext()
            Position += 1
        End Sub

        Public ReadOnly Property Fields(ByVal Name As String) As Field
            Get
                Return New Field(If(NewRecord, Table.Rows(Position)), Name)
            End Get
        End Property

        Public Sub AddNew()
            NewRecord = Table.NewRow
        End Sub

        Public Sub Edit()
            Table.Rows(Position).BeginEdit()
        End Sub

        ''' <summary>
        ''' Writes the added or edited record to its table; an added record becomes the current one.
        ''' </summary>
        Public Sub Update()
            If NewRecord IsNot Nothing Then
                Table.Rows.Add(NewRecord)
                Position = Table.Rows.Count - 1
                NewRecord = Nothing
            End If
            Table.Rows(Position).EndEdit()
            Adapter.Update(Table)
        End Sub

        Public Sub Close()
            Adapter.Dispose()
        End Sub
    End Class

    Public Class Field
        Private Row As DataRow
        Private Name As String

        Friend Sub New(ByVal Row As DataRow, ByVal Name As String)
            Me.Row = Row
            Me.Name = Name
        End Sub

        Public Property Value() As Object
            Get
                Return Row(Name)
            End Get
            Set(ByVal value As Object)
                Row(Name) = value
            End Set
        End Property
    End Class

End Namespace
