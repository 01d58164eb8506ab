Namespace Numbers3DataSetTableAdapters

    'Numbers3DataSet.Numbers3 の TableAdapter です。
    'データベースは My.Settings.Numbers3ConnectionString の SQLite ファイルで、無いときは空のテーブルごと作ります。
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class Numbers3TableAdapter
        Inherits Global.System.ComponentModel.Component

        'Numbers3 テーブルのスキーマです (Numbers3DataSet の 18 列、TIMES が主キー)
        Private Const CreateTableSql As String = _
            "CREATE TABLE IF NOT EXISTS Numbers3 (TIMES INTEGER PRIMARY KEY, DATE DATETIME, NUMBER VARCHAR(50), " & _
            "NUM1 INTEGER, NUM2 INTEGER, NUM3 INTEGER, SUM INTEGER, ODD INTEGER, Snum INTEGER, Smoney INTEGER, " & _
            "Bnum INTEGER, Bmoney INTEGER, Ssnum INTEGER, Ssmoney INTEGER, Sbnum INTEGER, Sbmoney INTEGER, " & _
            "Mnum INTEGER, Mmoney INTEGER)"

        ''' <summary>
        ''' True by default, so Fill empties the table first and a second Fill replaces the rows
        ''' rather than adding to them.
        ''' </summary>
        Private _clearBeforeFill As Boolean = True

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        'データベースを開きます。ファイルかテーブルが無ければ作ります。
        Private Function OpenConnection() As SqliteConnection
            ' CREATE TABLE IF NOT EXISTS runs on every open, so Fill and Update both work on a new
            ' database; the caller owns the open connection, and both callers dispose it with
            ' Using.
            Dim connection As New SqliteConnection(My.Settings.Numbers3ConnectionString)
            connection.Open()
            Using command As New SqliteCommand(CreateTableSql, connection)
                command.ExecuteNonQuery()
            End Using
            Return connection
        End Function

        Public Overridable Function Fill(ByVal dataTable As Numbers3DataSet.Numbers3DataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Using connection As SqliteConnection = OpenConnection(), _
                  adapter As New SqliteDataAdapter("SELECT * FROM Numbers3 ORDER BY TIMES", connection)
                Return adapter.Fill(dataTable)
            End Using
        End Function

        '追加された行をデータベースに書き込みます
        Public Overridable Function Update(ByVal dataTable As Numbers3DataSet.Numbers3DataTable) As Integer
            Using connection As SqliteConnection = OpenConnection(), adapter As New SqliteDataAdapter()
                Dim names As New List(Of String)
                ' Only an insert command is built, so rows are written as new records, matching
                ' the download path, which only adds rows.
                adapter.InsertCommand = New SqliteCommand()
                adapter.InsertCommand.Connection = connection
                For Each column As DataColumn In dataTable.Columns
                    names.Add(column.ColumnName)
                    adapter.InsertCommand.Parameters.Add(New SqliteParameter("@" & column.ColumnName) With {.SourceColumn = column.ColumnName})
                Next
                ' One parameter per data table column, bound by SourceColumn, gives INSERT INTO
                ' Numbers3 (TIMES, DATE, …) VALUES (@TIMES, @DATE, …), so the table's column names
                ' must match the database.
                adapter.InsertCommand.CommandText = "INSERT INTO Numbers3 (" & String.Join(", ", names) & ") VALUES (@" & String.Join(", @", names) & ")"
                ' Returns the count of rows written; the adapter accepts their changes, so a later
                ' Update does not insert them again.
                Return adapter.Update(dataTable)
            End Using
        End Function
    End Class
End Namespace
