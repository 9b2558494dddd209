'The typed DataSet that DataBaseForm binds to. The database is a SQLite file, reached through
'Mono.Data.Sqlite, in place of the local SQL Server database file that the form was made for.
Partial Public Class Database1DataSet
    Inherits Global.System.Data.DataSet

    Private ReadOnly tableUserPwData As New DataTable("UserPwData")

    Public Sub New()
        MyBase.New()
        Dim id As DataColumn = Me.tableUserPwData.Columns.Add("Id", GetType(Long))
        'New rows count down from -1 until Save gives them the ids the database chose.
        id.AutoIncrement = True
        id.AutoIncrementSeed = -1
        id.AutoIncrementStep = -1
        Me.tableUserPwData.Columns.Add("Account", GetType(String))
        Me.tableUserPwData.Columns.Add("Username", GetType(String))
        Me.tableUserPwData.Columns.Add("Password", GetType(String))
        Me.Tables.Add(Me.tableUserPwData)
    End Sub

    Public ReadOnly Property UserPwData() As DataTable
        Get
            Return Me.tableUserPwData
        End Get
    End Property
End Class

Namespace Database1DataSetTableAdapters

    Public Class UserPwDataTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private Const SelectAll As String = "SELECT Id, Account, Username, Password FROM UserPwData"
        Private _adapter As SqliteDataAdapter

        Public Property ClearBeforeFill As Boolean

        'The connection, the table of a new database file and the commands are made on first use.
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If Me._adapter Is Nothing Then
                    Dim connection As New SqliteConnection(My.Settings.Database1ConnectionString)
                    connection.Open()
                    Command("CREATE TABLE IF NOT EXISTS UserPwData (Id INTEGER PRIMARY KEY, Account TEXT, Username TEXT, Password TEXT)", connection).ExecuteNonQuery()
                    connection.Close()
                    Me._adapter = New SqliteDataAdapter(Command(SelectAll, connection))
                    Me._adapter.InsertCommand = Command("INSERT INTO UserPwData (Account, Username, Password) VALUES (@Account, @Username, @Password); SELECT Id FROM UserPwData WHERE Id = last_insert_rowid()", connection)
                    Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
                    Me._adapter.UpdateCommand = Command("UPDATE UserPwData SET Account = @Account, Username = @Username, Password = @Password WHERE Id = @Id", connection)
                    Me._adapter.DeleteCommand = Command("DELETE FROM UserPwData WHERE Id = @Id", connection)
                End If
                Return Me._adapter
            End Get
        End Property

        'Each @Name in the SQL takes its value from the row's column of that name.
        Private Shared Function Command(ByVal sql As String, ByVal connection As SqliteConnection) As SqliteCommand
            Dim cmd As New SqliteCommand(sql, connection)
            For Each column As String In New String() {"Id", "Account", "Username", "Password"}
                If sql.Contains("@" & column) Then cmd.Parameters.Add(New SqliteParameter("@" & column) With {.SourceColumn = column})
            Next
            Return cmd
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Me.FillWith(dataTable, SelectAll, Nothing)
        End Function

        Public Function FillBy(ByVal dataTable As DataTable) As Integer
            Return Me.Fill(dataTable)
        End Function

        Public Function Account1(ByVal dataTable As DataTable, ByVal Account As String) As Integer
            Return Me.FillWith(dataTable, SelectAll & " WHERE Account = @Account", Account)
        End Function

        Private Function FillWith(ByVal dataTable As DataTable, ByVal sql As String, ByVal account As String) As Integer
            Me.Adapter.SelectCommand = Command(sql, Me.Adapter.SelectCommand.Connection)
            If Me.Adapter.SelectCommand.Parameters.Count > 0 Then Me.Adapter.SelectCommand.Parameters(0).Value = account
            If Me.ClearBeforeFill Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        'Writes the table's inserts, updates and deletes; inserted rows get their new ids back.
        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        'With one table and no relations, the order of the writes and a backup change nothing.
        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property UserPwDataTableAdapter As UserPwDataTableAdapter

        Public Function UpdateAll(ByVal dataSet As Database1DataSet) As Integer
            Return Me.UserPwDataTableAdapter.Update(dataSet.UserPwData)
        End Function
    End Class
End Namespace
