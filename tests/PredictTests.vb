''' <summary>
''' These tests drive the prediction and win-check buttons of N3Main over draws saved in a fresh
''' temporary database. A Predict helper checks the chosen radio buttons, sets the requested count
''' and clicks Button4. The results are read back from DataGridView6, with cells 1–3 holding the
''' digits. Each case checks the row count and that every row meets the condition given by an
''' Analynum predicate. It also checks each derived column against the same Analynum methods and the
''' digit ranks in DataGridView13.
''' </summary>
Public Class PredictTests

    Private Shared Function Number(ByVal row As DataGridViewRow) As String
        ' The three digit cells are joined, so digits 1, 2, 9 give "129".
        Return String.Concat(row.Cells(1).Value, row.Cells(2).Value, row.Cells(3).Value)
    End Function

    ''' <summary>
    ''' Radio buttons are checked in the given order. The click must open no message box.
    ''' </summary>
    Private Shared Sub Predict(ByVal form As N3Main, ByVal count As String, ByVal ParamArray conditions() As RadioButton)
        For Each condition As RadioButton In conditions
            condition.Checked = True
        Next
        form.TextBox1.Text = count
        Assert.Equal(0, CloseDialogs(Sub() form.Button4.PerformClick()))
    End Sub

    <Fact>
    Public Sub Predict_FillsTheAskedNumberOfDistinctBoxesThatMeetTheConditions()
        NewDataDirectory()
        SaveDraws("112", "129", "345")
        Dim ana As New Analynum
        Using form As N3Main = OpenMain()
            ' A digit's rank is the index of the DataGridView13 row whose first cell holds that
            ' digit.
            Dim rankOf As Func(Of Integer, Integer) = Function(d) form.DataGridView13.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(0).Value) = d).Index
            ' Each key is a set of radio buttons, and the value is what every produced number must
            ' satisfy. The pair RadioButton19 and RadioButton4 accepts any number.
            Dim cases As New Dictionary(Of RadioButton(), Func(Of String, Boolean)) From {
                {{form.RadioButton19, form.RadioButton4}, Function(n) True},
                {{form.RadioButton1}, Function(n) ana.dou_num(n) = 0},
                {{form.RadioButton2}, Function(n) ana.dou_num(n) >= 2},
                {{form.RadioButton12, form.RadioButton4}, Function(n) n.Contains("3")}}
            For Each condition In cases
                Predict(form, "5", condition.Key)
                Dim rows As List(Of DataGridViewRow) = form.DataGridView6.Rows.Cast(Of DataGridViewRow)().ToList()
                Assert.Equal(5, rows.Count)
                ' Five rows must give five different ana.sort_num values.
                Assert.Equal(5, rows.Select(Function(r) ana.sort_num(Number(r))).Distinct().Count())
                For Each row As DataGridViewRow In rows
                    Dim num As String = Number(row)
                    Dim digits() As Integer = num.Select(Function(c) CInt(Val(c))).ToArray()
                    Assert.True(condition.Value(num), num)
                    ' Cell 0 stays empty until a win check fills it.
                    Assert.Null(row.Cells(0).Value)
                    Assert.Equal(digits.Sum(), CInt(row.Cells(4).Value))
                    ' If Odd_Even gives 2, the cell must read "2 : 1".
                    Assert.Equal(ana.Odd_Even(num) & " : " & (3 - ana.Odd_Even(num)), row.Cells(5).Value)
                    Assert.Equal(ana.dou_num(num), CInt(row.Cells(6).Value))
                    ' Draw "345" is the last one saved (TIMES 102), and each number is compared
                    ' against it.
                    Assert.Equal(ana.Dou_2numbers("345", num), CInt(row.Cells(7).Value))
                    ' For "129" this expects rankOf(1) + rankOf(2) + rankOf(9).
                    Assert.Equal(digits.Sum(Function(d) rankOf(d)), CInt(row.Cells(8).Value))
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Predict_EndsWithTheBoxesThatTheConditionsAllow()
        NewDataDirectory()
        Using form As N3Main = OpenMain()
            '0 を含むダブル以上は 000、00x、0xx (x = 1 … 9) の 19 ボックス
            Predict(form, "30", form.RadioButton9, form.RadioButton2)
            ' Thirty are asked for, but only 19 boxes qualify, so the grid stops at 19 instead of
            ' repeating boxes.
            Assert.Equal(19, form.DataGridView6.Rows.Count)
            ' No draws are saved, so column 7 has nothing to compare against.
            Assert.All(form.DataGridView6.Rows.Cast(Of DataGridViewRow)(), Sub(r) Assert.Null(r.Cells(7).Value))
        End Using
    End Sub

    <Fact>
    Public Sub Predict_RefusesACountThatIsNotANumberOfOneOrMore()
        NewDataDirectory()
        Using form As N3Main = OpenMain()
            ' A valid run first fills two rows, which the refused counts must leave in place.
            Predict(form, "2")
            Dim before As String() = form.DataGridView6.Rows.Cast(Of DataGridViewRow)().Select(AddressOf Number).ToArray()
            ' Text, zero and an empty box each raise one message box and change nothing.
            For Each typed As String In {"abc", "0", ""}
                form.TextBox1.Text = typed
                Assert.Equal(1, CloseDialogs(Sub() form.Button4.PerformClick()))
                Assert.Equal(before, form.DataGridView6.Rows.Cast(Of DataGridViewRow)().Select(AddressOf Number).ToArray())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub WinCheck_MarksStraightBoxMiniAndMiss()
        NewDataDirectory()
        SaveDraws("123", "555")
        Using form As N3Main = OpenMain()
            ' With no predicted rows, the check shows one message box.
            Assert.Equal(1, CloseDialogs(Sub() form.Button6.PerformClick()))
            For Each num As String In {"123", "312", "923", "456"}
                ' Cell 0 starts as Nothing so that the mark can be seen being written.
                form.DataGridView6.Rows.Add(Nothing, num(0), num(1), num(2))
            Next
            ' Draw 100 is "123".
            form.ToolStripTextBox3.Text = "100"
            Assert.Equal(0, CloseDialogs(Sub() form.Button6.PerformClick()))
            ' Against "123", the rows 123, 312, 923 and 456 must be marked ST, BOX, ミニ and "－".
            Assert.Equal({"ST", "BOX", "ミニ", "－"}, form.DataGridView6.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))

            ' Only draws 100 and 101 exist, so 102 brings a message box and the earlier marks
            ' stay.
            form.ToolStripTextBox3.Text = "102"
            Assert.Equal(1, CloseDialogs(Sub() form.Button6.PerformClick()))
            Assert.Equal("ST", form.DataGridView6.Rows(0).Cells(0).Value)
        End Using
    End Sub
End Class
