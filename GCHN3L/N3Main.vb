''' <summary>
''' Loads the draw results into a data table, derives statistics for each draw and each digit, shows
''' them in grids, and predicts and checks new three-digit numbers. ShowDraws is the hub: it walks
''' every draw oldest first, fills the history, rank history and digit ranking grids, and leaves
''' frq, rank and newest behind as form state. The predict button reads that state to weight its
''' random digits and fill its extra columns. The check button compares the predicted rows with the
''' draw named in the toolbar box. Downloading adds new rows to the table, writes them through the
''' table adapter and calls ShowDraws again so the grids and state match the table.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class N3Main

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Disposing the base in Finally keeps the form's own cleanup running even when
            ' disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' History grid, filled by ShowDraws newest first: draw number, number, digit sum, odd-to-even
    ''' text, double count, and the count of digits shared with the previous draw.
    ''' </summary>
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents times As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents odd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents douban As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' Prediction grid filled by Button4: column 0 is left empty for the hit mark that Button6
    ''' writes, and Button6 rebuilds each number from the digit cells in columns 1 to 3.
    ''' </summary>
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents selnum1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents selnum2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents selnum3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents selnumsum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents selnumodd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents selnumdouban As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents selnumhip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' RadioButton1 asks for numbers without repeated digits and RadioButton2 for doubles or
    ''' triples; RadioButton4, checked on load, adds no condition because FitsConditions falls
    ''' through to True.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents TSMIResult As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ネットダウンロードToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI_END As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AiMiSサイトToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents バージョン情報ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Rank history grid: draw number, number, the rank letters of its digits, then ten count cells
    ''' for ranks A to J; a rank that no digit hit stays empty.
    ''' </summary>
    Friend WithEvents DataGridView8 As System.Windows.Forms.DataGridView
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupJ As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' FitsConditions takes the first checked radio button in this box and reads the axis digit
    ''' from the first character of its text; RadioButton19, checked on load, means no axis digit.
    ''' </summary>
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Digit ranking grid: one row per rank with the digit, its count and its share in percent, and
    ''' the rank letter in the row header.
    ''' </summary>
    Friend WithEvents DataGridView13 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DataGridView12 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView9 As System.Windows.Forms.DataGridView
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Numbers3DataSet As Numbers3DataSet
    Friend WithEvents Numbers3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Numbers3TableAdapter As GCHN3L.Numbers3DataSetTableAdapters.Numbers3TableAdapter

    ''' <summary>
    ''' Number checks and the statistics for each number (odd count, double count, shared digits,
    ''' box and position comparisons) all go through this one instance.
    ''' </summary>
    Private ReadOnly ana As New Analynum

    '全抽選の数字 0-9 の出現回数 (Frq) と、出現回数順の数字 (順位 0=A … 9=J)
    Private frq(9) As Integer
    ''' <summary>
    ''' Field initializers run in declaration order, so frq is already a zeroed array here and rank
    ''' starts as 0 to 9 in digit order until ShowDraws replaces it.
    ''' </summary>
    Private rank() As Integer = RankDigits(frq)
    '最新の抽選数字 (抽選結果が無ければ Nothing)
    Private newest As String

    Private Sub N3Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'データベースから抽選結果を読み込みます
        Me.Numbers3TableAdapter.Fill(Me.Numbers3DataSet.Numbers3)
        'Mono の ToolStrip は ToolStripTextBox を中の文字の幅 (空なら 0) に並べるので、デザイナーの幅 60 を最小にします
        ToolStripTextBox3.TextBox.MinimumSize = New Size(60, 0)
        ' ShowDraws needs the table filled first; the two radio buttons set afterwards select no
        ' axis digit and no double condition, so FitsConditions accepts every number until the
        ' user changes them.
        ShowDraws()
        RadioButton19.Checked = True
        RadioButton4.Checked = True
    End Sub

    '数字の文字列を各桁の数に分けます
    Private Shared Function Digits(ByVal num As String) As Integer()
        ' Val turns each character into its digit, so "012" gives {0, 1, 2}; a non-digit character
        ' gives 0.
        Return num.Select(Function(c) CInt(Val(c))).ToArray()
    End Function

    '出現回数の多い順 (同じ回数なら小さい数字が先) に数字 0-9 を並べます
    Private Shared Function RankDigits(ByVal counts() As Integer) As Integer()
        ' ThenBy keeps ties in a fixed order: with 1 counted three times, 2 twice, and 3, 4, 5 and
        ' 9 once, the order is 1, 2, 3, 4, 5, 9, 0, 6, 7, 8, and index 0 is rank A.
        Return Enumerable.Range(0, 10).OrderByDescending(Function(d) counts(d)).ThenBy(Function(d) d).ToArray()
    End Function

    '奇数 : 偶数 の表示です
    Private Function OddEvenText(ByVal num As String) As String
        Dim odd As Integer = ana.Odd_Even(num)
        ' Even is taken as 3 minus odd, which holds for three-digit numbers: "112" has two odd
        ' digits and shows "2 : 1".
        Return odd & " : " & (3 - odd)
    End Function

    '抽選結果を履歴、数字ランキング、ランク履歴に表示します (新しい回が上)
    Private Sub ShowDraws()
        ' An empty filter with the TIMES sort returns every row in ascending draw order, which the
        ' running counts below depend on.
        Dim draws() As DataRow = Me.Numbers3DataSet.Numbers3.Select("", "TIMES")
        Dim history As New List(Of Object())
        Dim rankHistory As New List(Of Object())
        Dim pre As String = Nothing
        ' ReDim gives a fresh zeroed array, so a second call after a download recounts all draws
        ' instead of adding to the old counts.
        ReDim frq(9)
        For Each draw As Numbers3DataSet.Numbers3Row In draws
            Dim num As String = draw.NUMBER
            Dim digit() As Integer = Digits(num)
            'この回より前の抽選だけで作った順位で、各桁の順位を調べます
            Dim before() As Integer = RankDigits(frq)
            Dim letters As New List(Of String)
            ' Slot 0 holds the draw number, 1 the number, 2 the letter pattern, and 3 to 12 the
            ' counts for ranks A to J; slots left Nothing show as empty cells.
            Dim groups(12) As Object
            groups(0) = draw.TIMES
            groups(1) = num
            For Each d As Integer In digit
                ' For the first draw every count is 0, so before is 0 to 9 and "112" becomes
                ' B-B-C, with slot 4 counting 2 and slot 5 counting 1; CInt of Nothing is 0, so
                ' the first hit on a slot yields 1.
                Dim r As Integer = Array.IndexOf(before, d)
                letters.Add(Chr(Asc("A") + r))
                groups(3 + r) = CInt(groups(3 + r)) + 1
            Next
            groups(2) = String.Join("-", letters)
            rankHistory.Add(groups)
            ' The last cell counts the distinct digits shared with the previous draw, so "129"
            ' after "112" shows 2; the oldest draw has no previous one and leaves it empty.
            history.Add(New Object() {draw.TIMES, num, digit.Sum(), OddEvenText(num), ana.dou_num(num), _
                                      If(pre Is Nothing, Nothing, CObj(ana.Dou_2numbers(pre, num)))})
            ' Counts are added only after this draw's row is built, so its letters use the ranking
            ' of earlier draws alone.
            For Each d As Integer In digit
                frq(d) += 1
            Next
            pre = num
        Next
        ' Button4 reads rank and newest later; with no draws newest stays Nothing and rank stays
        ' in digit order.
        rank = RankDigits(frq)
        newest = pre

        DataGridView5.Rows.Clear()
        DataGridView8.Rows.Clear()
        ' history, rankHistory and draws share indexes, so walking backwards puts the newest draw
        ' in the top row of both grids.
        For i As Integer = draws.Length - 1 To 0 Step -1
            DataGridView5.Rows.Add(history(i))
            DataGridView8.Rows.Add(rankHistory(i))
        Next

        DataGridView13.Rows.Clear()
        Dim total As Integer = frq.Sum()
        For r As Integer = 0 To 9
            Dim d As Integer = rank(r)
            ' Share is a digit's count over all digits counted: three draws give 9 digits, so a
            ' digit seen 3 times shows 33.3; the total check shows 0.0 instead of dividing by zero
            ' when there are no draws.
            Dim i As Integer = DataGridView13.Rows.Add(d, frq(d), Format(If(total = 0, 0, frq(d) * 100 / total), "0.0"))
            DataGridView13.Rows(i).HeaderCell.Value = Chr(Asc("A") + r).ToString()
        Next

        If draws.Length = 0 Then
            ToolStripTextBox3.Text = ""
            ToolStripLabel5.Text = ""
        Else
            ' The last row of the ascending select has the highest draw number, which becomes the
            ' default for search and check.
            Dim latest As Numbers3DataSet.Numbers3Row = CType(draws(draws.Length - 1), Numbers3DataSet.Numbers3Row)
            ToolStripTextBox3.Text = latest.TIMES.ToString()
            ToolStripLabel5.Text = latest._DATE.ToString("yyyy/MM/dd")
        End If
    End Sub

    '最新抽選回の欄にある抽選回を探します。数字でないか登録されていなければ、そう知らせて Nothing を返します
    Private Function FindDraw() As Numbers3DataSet.Numbers3Row
        If Not ana.Check_Num(ToolStripTextBox3.Text) Then
            MessageBox.Show("抽選回を数字で入力してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return Nothing
        End If
        ' Check_Num rejects empty, signed or non-digit text, so CInt only sees digit strings
        ' before the primary-key lookup; both the search and the check buttons stop when this
        ' returns Nothing.
        Dim draw As Numbers3DataSet.Numbers3Row = Me.Numbers3DataSet.Numbers3.FindByTIMES(CInt(ToolStripTextBox3.Text))
        If draw Is Nothing Then
            MessageBox.Show("第" & ToolStripTextBox3.Text & "回の抽選結果は登録されていません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        Return draw
    End Function

    '検索: 最新抽選回の欄の回を履歴で選び、その日付を表示します
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim draw As Numbers3DataSet.Numbers3Row = FindDraw()
        If draw Is Nothing Then Return
        ' Any draw FindDraw returns is in the table, and ShowDraws gives every table row a history
        ' row, so the scan finds it while the grid matches the table.
        For Each row As DataGridViewRow In DataGridView5.Rows
            If CInt(row.Cells(0).Value) = draw.TIMES Then
                DataGridView5.CurrentCell = row.Cells(0)
                Exit For
            End If
        Next
        ToolStripLabel5.Text = draw._DATE.ToString("yyyy/MM/dd")
    End Sub

    '軸数字 (None は条件なし) と数字組の条件に合うかを調べます
    Private Function FitsConditions(ByVal num As String) As Boolean
        ' Char.GetNumericValue reads the axis digit from the button text, and a number passes the
        ' axis test only if one of its digits equals it.
        Dim axis As RadioButton = GroupBox4.Controls.OfType(Of RadioButton)().FirstOrDefault(Function(b) b.Checked)
        If axis IsNot Nothing AndAlso axis IsNot RadioButton19 _
            AndAlso Not Digits(num).Contains(CInt(Char.GetNumericValue(axis.Text, 0))) Then
            Return False
        End If
        If RadioButton1.Checked Then Return ana.dou_num(num) = 0
        ' A double count of 2 means a double and 3 a triple, so this keeps both.
        If RadioButton2.Checked Then Return ana.dou_num(num) >= 2
        Return True
    End Function

    '数字 0-9 を、出現回数 + 1 の重みで一つ選びます
    Private Function WeightedDigit() As Integer
        ' Each digit weighs its count plus 1, so the weights add up to frq.Sum() + 10 and x falls
        ' in one digit's slice: with frq(0) = 2 and the rest 0, x lies in [0, 12) and any x below
        ' 3 gives 0; the plus 1 keeps unseen digits possible.
        Dim x As Single = Rnd() * (frq.Sum() + 10)
        For d As Integer = 0 To 8
            x -= frq(d) + 1
            If x < 0 Then Return d
        Next
        ' An x that survives digits 0 to 8 lies in digit 9's slice.
        Return 9
    End Function

    '予想: 選出数だけ、条件に合い、ボックスが重ならない数字を選びます
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Val below 1 rejects "0" after Check_Num has ruled out text that is not all digits.
        If Not ana.Check_Num(TextBox1.Text) OrElse Val(TextBox1.Text) < 1 Then
            MessageBox.Show("選出数に 1 以上の数を入力してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        '条件に合うボックス (全部で 220) の数より多くは選べません
        Dim boxes As Integer = Enumerable.Range(0, 1000).Select(Function(i) i.ToString("000")) _
            .Count(Function(n) n = ana.sort_num(n) AndAlso FitsConditions(n))
        Dim count As Integer = CInt(Math.Min(Val(TextBox1.Text), boxes))
        Dim picked As New List(Of String)
        ' Randomize seeds Rnd from the system timer, so each click gives a different set.
        Randomize()
        Do While picked.Count < count
            Dim number() As Integer = {WeightedDigit(), WeightedDigit(), WeightedDigit()}
            ana.Shuffle_Numbers(number)
            Dim num As String = String.Join("", number)
            ' Compare_Box matches the same digits in any order, so each picked number is a
            ' different box.
            If FitsConditions(num) AndAlso Not picked.Any(Function(p) ana.Compare_Box(p, num)) Then
                picked.Add(num)
            End If
        Loop

        DataGridView6.Rows.Clear()
        For Each num As String In picked
            Dim d() As Integer = Digits(num)
            ' Column 0 stays empty for the check mark; the last value adds up the rank index of
            ' each digit, so with 1 as A, 2 as B and 9 as F, "129" gives 0 + 1 + 5 = 6.
            DataGridView6.Rows.Add(Nothing, d(0), d(1), d(2), d.Sum(), OddEvenText(num), ana.dou_num(num), _
                                   If(newest Is Nothing, Nothing, CObj(ana.Dou_2numbers(newest, num))), _
                                   d.Sum(Function(x) Array.IndexOf(rank, x)))
        Next
    End Sub

    '当選チェック: 予想数字を、最新抽選回の欄の回の当選数字と比べます
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If DataGridView6.Rows.Count = 0 Then
            MessageBox.Show("予想数字がありません。先に予想(E)してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        Dim draw As Numbers3DataSet.Numbers3Row = FindDraw()
        If draw Is Nothing Then Return
        For Each row As DataGridViewRow In DataGridView6.Rows
            ' String.Concat of the three digit cells rebuilds the number, so 0, 1, 2 gives "012".
            Dim num As String = String.Concat(row.Cells(1).Value, row.Cells(2).Value, row.Cells(3).Value)
            ' The checks run from strictest: a straight (same digits in the same places) would
            ' also match as a box and as a mini, so the order decides the mark; mini compares only
            ' the last two digits.
            If ana.SameRank_Numbers(num, draw.NUMBER) = 3 Then
                row.Cells(0).Value = "ST"
            ElseIf ana.Compare_Box(num, draw.NUMBER) Then
                row.Cells(0).Value = "BOX"
            ElseIf num.Substring(1) = draw.NUMBER.Substring(1) Then
                row.Cells(0).Value = "ミニ"
            Else
                row.Cells(0).Value = "－"
            End If
        Next
    End Sub

    'ネットダウンロード: 設定の URL から抽選結果 (一行一回: 抽選回,日付,数字[,賞の口数と金額…]) を読み、新しい回を登録します
    Private Sub ネットダウンロードToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ネットダウンロードToolStripMenuItem.Click
        Dim text As String
        Try
            Using client As New System.Net.WebClient
                client.Encoding = System.Text.Encoding.UTF8
                ' Any download failure is shown to the user and returns before the table is
                ' touched.
                text = client.DownloadString(My.Settings.ResultURL)
            End Using
        Catch ex As Exception
            MessageBox.Show("抽選結果をダウンロードできませんでした。" & vbCrLf & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try

        Dim table As Numbers3DataSet.Numbers3DataTable = Me.Numbers3DataSet.Numbers3
        Dim added As Integer = 0
        ' Splitting on CR and LF separately leaves an empty string between each CR LF pair, and it
        ' fails the checks below like any blank line.
        For Each line As String In text.Split(New Char() {ControlChars.Cr, ControlChars.Lf})
            Dim f() As String = line.Split(","c)
            '見出しや空行は抽選回か数字が合わないので飛ばします。登録済みの回も飛ばします
            If f.Length < 3 OrElse Not ana.Check_Num(f(0)) OrElse Not ana.Check_3Num(f(2)) Then Continue For
            ' Skipping known draw numbers lets the same file be downloaded again without
            ' duplicates or primary-key clashes.
            If table.FindByTIMES(CInt(f(0))) IsNot Nothing Then Continue For
            Dim d() As Integer = Digits(f(2))
            Dim row As Numbers3DataSet.Numbers3Row = table.NewNumbers3Row()
            row.TIMES = CInt(f(0))
            ' The date field must be exactly yyyy/MM/dd, read with the invariant culture so the
            ' user's locale has no effect.
            row._DATE = Date.ParseExact(f(1), "yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture)
            row.NUMBER = f(2)
            row.NUM1 = d(0)
            row.NUM2 = d(1)
            row.NUM3 = d(2)
            row.SUM = d.Sum()
            row.ODD = ana.Odd_Even(f(2))
            '賞の口数と金額 (Snum … Mmoney) は行にあるものだけ入れ、無いものは Null のまま、Mmoney より後の欄は読みません
            For i As Integer = 0 To Math.Min(f.Length - 3, table.Columns.Count - table.SnumColumn.Ordinal) - 1
                If f(3 + i) <> "" Then row(table.SnumColumn.Ordinal + i) = CInt(f(3 + i))
            Next
            table.AddNumbers3Row(row)
            added += 1
        Next
        ' Update writes the rows just added; ShowDraws then rebuilds all grids and state from the
        ' table, even when nothing was added.
        Me.Numbers3TableAdapter.Update(table)
        ShowDraws()
        MessageBox.Show(added & " 回分の抽選結果を登録しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    '設定: 抽選結果をダウンロードする URL を変えて保存します
    Private Sub 設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 設定ToolStripMenuItem.Click
        Dim url As String = InputBox("抽選結果をダウンロードする URL", "設定", My.Settings.ResultURL)
        ' InputBox returns an empty string on Cancel, so an empty answer keeps the saved URL.
        If url <> "" Then
            My.Settings.ResultURL = url
            My.Settings.Save()
        End If
    End Sub

    Private Sub TSMI_END_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_END.Click
        Me.Close()
    End Sub

    'Web ページを開きます。開けなければそう知らせます
    Private Sub OpenPage(ByVal url As String)
        Try
            ' Process.Start hands the address to the system to open in its default program; any
            ' failure is reported here instead of reaching the menu handler.
            Process.Start(url)
        Catch ex As Exception
            MessageBox.Show(url & " を開けませんでした。" & vbCrLf & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ヘルプToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヘルプToolStripMenuItem.Click
        OpenPage(My.Settings.HelpURL)
    End Sub

    Private Sub AiMiSサイトToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AiMiSサイトToolStripMenuItem.Click
        OpenPage(My.Settings.SiteURL)
    End Sub

    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        MessageBox.Show(My.Application.Info.Title & " バージョン " & My.Application.Info.Version.ToString(), "バージョン情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
