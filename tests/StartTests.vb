''' <summary>
''' Starting N3Main must load draws from the SQLite file in the test's data folder. When no file
''' exists, starting must create one that later saves persist in. The first test builds the database
''' by hand with only the TIMES, DATE and NUMBER columns, so the form has to cope with the other
''' columns being absent. The second opens the form before any data exists, then saves through the
''' program's TableAdapter and reopens the form.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_LoadsDrawsFromTheDatabaseFile()
        Dim file As String = NewDataDirectory()
        ' The file is created directly at the path where the program is expected to look.
        Using connection As New SqliteConnection("Data Source=" & file)
            connection.Open()
            Using command As New SqliteCommand("CREATE TABLE Numbers3 (TIMES INTEGER PRIMARY KEY, DATE DATETIME, NUMBER VARCHAR(50));" & _
                "INSERT INTO Numbers3 VALUES (7, '2026-12-01 00:00:00', '112'), (8, '2026-12-02 00:00:00', '129');", connection)
                command.ExecuteNonQuery()
            End Using
        End Using

        Using form As N3Main = OpenMain()
            Dim table As Numbers3DataSet.Numbers3DataTable = form.Numbers3DataSet.Numbers3
            Assert.Equal(2, table.Count)
            Assert.Equal("129", table.FindByTIMES(8).NUMBER)
            Assert.Equal(New Date(2026, 12, 1), table.FindByTIMES(7)._DATE)
        End Using
    End Sub

    <Fact>
    Public Sub Start_CreatesAnEmptyDatabaseThatKeepsWhatIsSaved()
        Dim file As String = NewDataDirectory()
        Using form As N3Main = OpenMain()
            Assert.Equal(0, form.Numbers3DataSet.Numbers3.Count)
        End Using
        ' Opening the form alone must leave Numbers3.db on disk.
        Assert.True(IO.File.Exists(file))

        SaveDraws("112", "129")
        Using form As N3Main = OpenMain()
            ' SaveDraws starts at TIMES 100, so "112" is draw 100.
            Assert.Equal("112", form.Numbers3DataSet.Numbers3.FindByTIMES(100).NUMBER)
            Assert.Equal(2, form.Numbers3DataSet.Numbers3.Count)
        End Using
    End Sub
End Class
