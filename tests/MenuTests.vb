Imports System.IO

Public Class MenuTests

    <Fact>
    Public Sub NetDownload_RegistersOnlyTheNewDrawsAndSavesThem()
        ' The results CSV is written into the same per-test temporary folder that holds
        ' Numbers3.db.
        Dim file As String = NewDataDirectory()
        ' This stores draws 100 and 101, with numbers 112 and 129, before the download runs.
        SaveDraws("112", "129")
        Dim results As String = Path.Combine(Path.GetDirectoryName(file), "numbers3.csv")
        ' Draw 101 is already stored but listed here with 999. Draws 102, 103 and 105 are new, and
        ' 102 and 105 carry extra columns. The "x" and 104 lines are the only others; since the
        ' count later reaches just 5 and 102, 103 and 105 are all found, neither of them may be
        ' added.
        IO.File.WriteAllText(results, String.Join(vbLf,
            "TIMES,DATE,NUMBER,Snum,Smoney",
            "x,2026/12/05,123",
            "104,2026/12/05,12",
            "101,2026/12/02,999",
            "102,2026/12/03,921,2,90000",
            "103,2026/12/04,555",
            "105,2026/12/06,456,1,2,3,4,5,6,7,8,9,10,11", ""))
        ' A file URI makes the download read this local CSV.
        Global.GCHN3L.My.MySettings.Default.ResultURL = New Uri(results).AbsoluteUri

        Using form As N3Main = OpenMain()
            ' Exactly one message box is expected during the download.
            Assert.Equal(1, CloseDialogs(Sub() form.ネットダウンロードToolStripMenuItem.PerformClick()))
            Assert.Equal(5, form.Numbers3DataSet.Numbers3.Count)
            ' The stored number wins over the CSV's 999 for a draw that is already present.
            Assert.Equal("129", form.Numbers3DataSet.Numbers3.FindByTIMES(101).NUMBER)
            Assert.Equal("105", form.ToolStripTextBox3.Text)
            Assert.Equal("105", form.DataGridView5.Rows(0).Cells(0).Value.ToString())
        End Using

        ' A second form reloads from the database, so these checks prove that the new rows were
        ' saved and not only held in memory.
        Using form As N3Main = OpenMain()
            Dim table As Numbers3DataSet.Numbers3DataTable = form.Numbers3DataSet.Numbers3
            Assert.Equal(5, table.Count)
            Dim row As Numbers3DataSet.Numbers3Row = table.FindByTIMES(102)
            Assert.Equal(New Date(2026, 12, 3), row._DATE)
            ' For "921" the digits are 9, 2 and 1, the sum is 12, and two digits (9 and 1) are
            ' odd.
            Assert.Equal({9, 2, 1, 12, 2}, {row.NUM1, row.NUM2, row.NUM3, row.SUM, row.ODD})
            Assert.Equal({2, 90000}, {row.Snum, row.Smoney})
            Assert.True(row.IsBnumNull())
            Assert.True(table.FindByTIMES(103).IsSnumNull())
            ' Row 105's extra values 1 … 11 fill the columns in AddNumbers3Row order, so Mmoney
            ' takes the tenth value, 10.
            Assert.Equal(10, table.FindByTIMES(105).Mmoney)
        End Using
    End Sub

    <Fact>
    Public Sub NetDownload_FromAnUnreachableServerRegistersNothing()
        NewDataDirectory()
        SaveDraws("112")
        ' Nothing is expected to answer on port 1 of the loopback address, so the download fails.
        ' The test expects one message box and no change, in memory or after a reload.
        Global.GCHN3L.My.MySettings.Default.ResultURL = "http://127.0.0.1:1/numbers3.csv"
        Using form As N3Main = OpenMain()
            Assert.Equal(1, CloseDialogs(Sub() form.ネットダウンロードToolStripMenuItem.PerformClick()))
            Assert.Equal(1, form.Numbers3DataSet.Numbers3.Count)
        End Using
        Using form As N3Main = OpenMain()
            Assert.Equal(1, form.Numbers3DataSet.Numbers3.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheMainWindow()
        NewDataDirectory()
        Dim form As N3Main = OpenMain()
        form.TSMI_END.PerformClick()
        ' Pumping messages lets the close finish before the disposed state is checked.
        Application.DoEvents()
        Assert.True(form.IsDisposed)
    End Sub
End Class
