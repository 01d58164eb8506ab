''' <summary>
''' Opens the main form on a fresh data directory with a few saved draws and checks what loading
''' shows: the history, rank history and ranking grids, the toolbar search box and the date label.
''' It then exercises the search button with found and rejected values. The asserted rows show the
''' saved numbers as consecutive draws starting at 100.
''' </summary>
Public Class HistoryTests

    Private Shared Function Cells(ByVal row As DataGridViewRow) As String()
        ' Empty cells become "", so a blank grid cell compares equal to an empty string in the
        ' expected arrays.
        Return row.Cells.Cast(Of DataGridViewCell)().Select(Function(c) If(c.Value Is Nothing, "", c.Value.ToString())).ToArray()
    End Function

    <Fact>
    Public Sub History_ShowsOneRowPerDrawNewestFirst()
        NewDataDirectory()
        SaveDraws("112", "129")
        Using form As N3Main = OpenMain()
            Assert.Equal(2, form.DataGridView5.Rows.Count)
            ' "129": sum 12, odd digits 1 and 9 so 2 : 1, no double, and digits 1 and 2 shared
            ' with "112".
            Assert.Equal({"101", "129", "12", "2 : 1", "0", "2"}, Cells(form.DataGridView5.Rows(0)))
            ' The oldest draw has no previous draw, so its last cell is empty.
            Assert.Equal({"100", "112", "4", "2 : 1", "2", ""}, Cells(form.DataGridView5.Rows(1)))
            Assert.Equal("101", form.ToolStripTextBox3.Text)
            Assert.Equal("2026/12/02", form.ToolStripLabel5.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NoDraws_LeavesEverythingEmpty()
        NewDataDirectory()
        Using form As N3Main = OpenMain()
            Assert.Equal(0, form.DataGridView5.Rows.Count)
            Assert.Equal(0, form.DataGridView8.Rows.Count)
            Assert.Equal("", form.ToolStripTextBox3.Text)
            Assert.Equal("", form.ToolStripLabel5.Text)
            ' With no draws every count and the total are 0, so the first ranking row is digit 0
            ' with 0.0 percent.
            Assert.Equal({"0", "0", "0.0"}, Cells(form.DataGridView13.Rows(0)))
        End Using
    End Sub

    <Fact>
    Public Sub DigitRanking_OrdersDigitsByCountThenByDigit()
        NewDataDirectory()
        SaveDraws("112", "129", "345")
        Using form As N3Main = OpenMain()
            Dim grid As DataGridView = form.DataGridView13
            Assert.Equal(10, grid.Rows.Count)
            Assert.Equal({"A", "B", "C", "D", "E", "F", "G", "H", "I", "J"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.HeaderCell.Value.ToString()))
            '1 は 3 回、2 は 2 回、3 4 5 9 は 1 回、0 6 7 8 は 0 回 (全 9 桁)
            Assert.Equal({"1", "3", "33.3"}, Cells(grid.Rows(0)))
            Assert.Equal({"2", "2", "22.2"}, Cells(grid.Rows(1)))
            Assert.Equal({"3", "1", "11.1"}, Cells(grid.Rows(2)))
            Assert.Equal({"9", "1", "11.1"}, Cells(grid.Rows(5)))
            Assert.Equal({"0", "0", "0.0"}, Cells(grid.Rows(6)))
            Assert.Equal({"8", "0", "0.0"}, Cells(grid.Rows(9)))
        End Using
    End Sub

    <Fact>
    Public Sub RankHistory_UsesTheRankingOfTheDrawsBeforeEachDraw()
        NewDataDirectory()
        SaveDraws("112", "129", "921")
        Using form As N3Main = OpenMain()
            Dim grid As DataGridView = form.DataGridView8
            Assert.Equal(3, grid.Rows.Count)
            '102 の前: 1 が 3 回、2 が 2 回、9 が 1 回 → 1=A 2=B 9=C
            Assert.Equal({"102", "921", "C-B-A", "1", "1", "1", "", "", "", "", "", "", ""}, Cells(grid.Rows(0)))
            '101 の前: 1 が 2 回、2 が 1 回、残りは 0 回で数字順 → 1=A 2=B 0=C … 9=J
            Assert.Equal({"101", "129", "A-B-J", "1", "1", "", "", "", "", "", "", "", "1"}, Cells(grid.Rows(1)))
            '100 の前は全部 0 回で数字順 → 1=B 2=C
            Assert.Equal({"100", "112", "B-B-C", "", "2", "1", "", "", "", "", "", "", ""}, Cells(grid.Rows(2)))
        End Using
    End Sub

    <Fact>
    Public Sub Search_SelectsTheDrawTypedAndShowsItsDate()
        NewDataDirectory()
        SaveDraws("112", "129", "345")
        Using form As N3Main = OpenMain()
            '最新抽選回の欄と中の TextBox にデザイナーの幅があること (打ち込んだ数字が見える)
            Assert.Equal({60, 60}, {form.ToolStripTextBox3.Width, form.ToolStripTextBox3.TextBox.Width})
            form.ToolStripTextBox3.Text = "100"
            ' A found draw brings up no message box, so no dialog needs closing.
            Assert.Equal(0, CloseDialogs(Sub() form.ToolStripButton1.PerformClick()))
            Assert.Equal("100", form.DataGridView5.SelectedRows(0).Cells(0).Value.ToString())
            Assert.Equal(1, form.DataGridView5.SelectedRows.Count)
            Assert.Equal("2026/12/01", form.ToolStripLabel5.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Search_RefusesANumberNotRegisteredOrNotANumber()
        NewDataDirectory()
        SaveDraws("112", "129")
        Using form As N3Main = OpenMain()
            For Each typed As String In {"99", "1a"}
                form.ToolStripTextBox3.Text = typed
                ' Each rejected value, the unknown "99" or the non-numeric "1a", brings up one
                ' message box from FindDraw.
                Assert.Equal(1, CloseDialogs(Sub() form.ToolStripButton1.PerformClick()))
                ' After a rejected search the selection and the date stay as loading left them, on
                ' the newest draw, 101.
                Assert.Equal("101", form.DataGridView5.SelectedRows(0).Cells(0).Value.ToString())
                Assert.Equal("2026/12/02", form.ToolStripLabel5.Text)
            Next
        End Using
    End Sub
End Class
