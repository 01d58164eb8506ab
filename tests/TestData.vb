Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'テストの一時データベースと、プログラムと同じように開く N3Main です。
Friend Module TestData

    'テストごとの一時フォルダーを DataDirectory にして、その Numbers3.db のパスを返します
    Friend Function NewDataDirectory() As String
        ' A new GUID per call keeps each test's database apart. The "N" format has no hyphens.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "n3test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        ' The program and the TableAdapter are expected to find Numbers3.db through this AppDomain
        ' setting.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Return Path.Combine(folder, "Numbers3.db")
    End Function

    '抽選回 100 から順に、日付 2026/12/01 から一日ずつの抽選数字をプログラムの TableAdapter で書き込みます
    Friend Sub SaveDraws(ByVal ParamArray numbers() As String)
        Dim table As New Numbers3DataSet.Numbers3DataTable
        For i As Integer = 0 To numbers.Length - 1
            Dim row As Numbers3DataSet.Numbers3Row = table.NewNumbers3Row()
            ' TIMES is the key, so numbers get 100, 101, and so on, and the dates advance one day
            ' per entry.
            row.TIMES = 100 + i
            row._DATE = New Date(2026, 12, 1).AddDays(i)
            row.NUMBER = numbers(i)
            table.AddNumbers3Row(row)
        Next
        ' Every row is still in the Added state, so Update inserts them all.
        Call New Global.GCHN3L.Numbers3DataSetTableAdapters.Numbers3TableAdapter().Update(table)
    End Sub

    'プログラムと同じように N3Main を作って表示します (Load が走ります)
    Friend Function OpenMain() As N3Main
        Dim form As New N3Main
        form.Show()
        ' Pumping messages once lets Load and the first paint finish before the caller inspects
        ' the form.
        Application.DoEvents()
        Return form
    End Function
End Module

'メッセージボックスを待たずに閉じます。
Friend Module Dialogs

    'action の間に開いたメッセージボックス (N3Main 以外のフォーム) を閉じて、その数を返します
    Friend Function CloseDialogs(ByVal action As Action) As Integer
        Dim closed As Integer = 0
        ' A Windows Forms timer ticks on the UI thread, even while a modal message box runs its
        ' own message loop. This lets it close the box that is blocking action.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' The list is copied first because closing a form removes
                                       ' it from OpenForms during the loop.
                                       For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f IsNot N3Main).ToList()
                                           dialog.Close()
                                           closed += 1
                                       Next
                                   End Sub
            timer.Start()
            ' The timer is disposed when the Using block ends, so only boxes opened while action
            ' runs are counted.
            action()
        End Using
        Return closed
    End Function
End Module
