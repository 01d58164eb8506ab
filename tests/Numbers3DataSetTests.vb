''' <summary>
''' The generated typed dataset is checked on its own, without any form or database. A shared helper
''' fills every column of a row at a given TIMES. The tests then check typed lookup by the TIMES
''' key, refusal of a duplicate key, and an XML round trip into a fresh dataset.
''' </summary>
Public Class Numbers3DataSetTests

    Private Shared Function AddDraw(ByVal table As Numbers3DataSet.Numbers3DataTable, ByVal times As Integer) As Numbers3DataSet.Numbers3Row
        ' The arguments follow the generated column order. The last one, 9000, lands in Mmoney.
        Return table.AddNumbers3Row(times, New Date(2026, 12, 1), "129", 1, 2, 9, 12, 2, 1, 900000, 2, 150000, 3, 80000, 4, 40000, 5, 9000)
    End Function

    <Fact>
    Public Sub AddNumbers3Row_ThenFindByTIMES_GivesTheTypedRow()
        Dim ds As New Numbers3DataSet
        AddDraw(ds.Numbers3, 4321)
        Dim row As Numbers3DataSet.Numbers3Row = ds.Numbers3.FindByTIMES(4321)
        Assert.Equal(New Date(2026, 12, 1), row._DATE)
        Assert.Equal("129", row.NUMBER)
        Assert.Equal(9, row.NUM3)
        Assert.Equal(12, row.SUM)
        Assert.Equal(9000, row.Mmoney)
        ' A key that was never added gives Nothing, not an exception.
        Assert.Null(ds.Numbers3.FindByTIMES(4322))
    End Sub

    <Fact>
    Public Sub AddNumbers3Row_RefusesATIMESAlreadyThere()
        Dim ds As New Numbers3DataSet
        AddDraw(ds.Numbers3, 4321)
        ' TIMES acts as the table's unique key, so a second row with 4321 throws.
        Assert.Throws(Of ConstraintException)(Sub() AddDraw(ds.Numbers3, 4321))
        ' The refused row leaves no trace in the table.
        Assert.Equal(1, ds.Numbers3.Count)
    End Sub

    <Fact>
    Public Sub WriteXml_ThenReadXml_KeepsTheTypedRows()
        Dim ds As New Numbers3DataSet
        AddDraw(ds.Numbers3, 10)
        AddDraw(ds.Numbers3, 11)
        Dim xml As New IO.StringWriter
        ds.WriteXml(xml)

        Dim copy As New Numbers3DataSet
        ' The copy is a fresh Numbers3DataSet, so the typed schema restores _DATE as a Date and
        ' Bmoney as a number.
        copy.ReadXml(New IO.StringReader(xml.ToString()))
        Assert.Equal(2, copy.Numbers3.Count)
        Dim row As Numbers3DataSet.Numbers3Row = copy.Numbers3.FindByTIMES(11)
        Assert.Equal(New Date(2026, 12, 1), row._DATE)
        Assert.Equal(150000, row.Bmoney)
    End Sub
End Class
