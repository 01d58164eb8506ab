''' <summary>
''' Analyses strings of three decimal digits and compares pairs of them. Most comparisons first pass
''' both strings through sort_num, which converts each character to Integer, so digit order is
''' ignored and the inputs must be digit strings. SameRank_Numbers and Odd_Even use the raw order
''' instead. The regex checks can confirm a string's form before the other methods convert it. No
''' fields are shared, so each method depends only on its arguments.
''' </summary>
Public Class Analynum
    'timeGetTime は DLL から提供される関数呼び出しを宣言します
    Public Declare Function timeGetTime Lib "winmm.dll" () As UInteger

    ''' <summary>
    ''' The first three characters must be digits because each is converted to Integer; "312"
    ''' becomes 2,1,3 after the first swap, then 1,2,3, and "123" is returned.
    ''' </summary>
    Function sort_num(ByVal num As String) As String
        '数字を小さい順にならべかえます
        Dim temp(2) As Integer
        Dim waste As Integer
        Dim a, b As Integer
        '文字をそれぞれバラバラにします
        temp(0) = Left(num, 1)
        temp(1) = Mid(num, 2, 1)
        temp(2) = Mid(num, 3, 1)

        ' 並べ替え
        For a = 0 To 1
            For b = 2 To a + 1 Step -1
                If temp(a) > temp(b) Then
                    waste = temp(b)
                    temp(b) = temp(a)
                    temp(a) = waste
                End If
            Next
        Next

        Return temp(0).ToString + temp(1).ToString + temp(2).ToString
    End Function


    Function dou_num(ByVal num As String) As Integer
        '重複数を調べて返す関数です

        Dim a As Integer
        Dim b, c As Integer
        Dim temp(2) As Integer

        Dim num2 As String
        num2 = sort_num(num)
        '文字をそれぞれバラバラにします
        temp(0) = Left(num2, 1)
        temp(1) = Mid(num2, 2, 1)
        temp(2) = Right(num2, 1)

        'まず重複数を調べます
        For a = 0 To 1
            ' Each of the three pairs is compared once, so c is 0 for distinct digits, 1 for one
            ' pair and 3 when all match.
            For b = a + 1 To 2
                If temp(a) = temp(b) Then
                    c = c + 1
                End If
            Next
        Next a

        '返り値を求めます
        Select Case c
            Case 6
                c = 4
            ' A single pair is reported as 2, the number of digits involved, so "121" returns 2,
            ' "555" returns 3 and "123" returns 0.
            Case 1
                c = 2
        End Select

        Return c
    End Function

    Function Dou_2numbers(ByVal prestring As String, ByVal numbers As String) As Integer
        '第一引数に第二引数がどのくらいかぶっているかを調べます
        Dim flag(9) As Integer
        Dim b As Integer
        Dim a, c, a2 As Integer
        Dim pre, num As String

        pre = sort_num(prestring)
        num = sort_num(numbers)
        For a = 1 To 3
            For c = 1 To 3
                a2 = Mid(pre, a, 1)
                If a2 = Mid(num, c, 1) Then
                    ' Every matching pair of positions raises that digit's flag, so repeated
                    ' digits give flags above 1, but the count below only tests for non-zero.
                    flag(a2) += 1
                End If
            Next
        Next
        ' The result is the number of distinct digits the two draws share; 112 against 129 shares
        ' 1 and 2, so 2 is returned.
        For a = 0 To 9
            If flag(a) > 0 Then
                b += 1
            End If
        Next
        Return b
    End Function

    Function Compare_Box(ByVal num1 As String, ByVal num2 As String) As Boolean
        'BOXの組み合わせを調べます
        '存在する場合はTRUEを返します
        Dim pre, New_num As String

        pre = sort_num(num1)
        New_num = sort_num(num2)

        ' Both sides are sorted first, so "123" and "312" match.
        If String.Compare(pre, New_num) = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Function Odd_Even(ByVal number As String) As Integer
        '数字の奇数,偶数を調べます
        Dim a As Short
        Dim temp(2) As Short

        For a = 0 To 2
            ' Val maps a non-digit character to 0, which counts as even, and a string shorter than
            ' three characters makes the index throw.
            temp(a) = Val(number(a))
        Next

        ' Result is the count of odd digits, 0 to 3; "135" gives 3.
        Odd_Even = temp(0) Mod 2 + temp(1) Mod 2 + temp(2) Mod 2
    End Function

    Sub Shuffle_Numbers(ByRef number() As Integer)
        '数をシャッフルします
        Dim temp As String
        Dim first, second, xx As Integer

        ' Randomize seeds Rnd from the system timer, so each call gives a different sequence of 51
        ' swaps.
        Randomize()
        For xx = 0 To 50
            ' Gives an index from 0 to 2, so only the first three elements are swapped and the
            ' array needs at least three.
            first = Int(3 * Rnd(xx) + 1) - 1
            second = Int(3 * Rnd(xx) + 1) - 1
            temp = number(first)
            number(first) = number(second)
            number(second) = temp
        Next
    End Sub

    Function SameRank_Numbers(ByVal st1 As String, ByVal st2 As String) As Byte
        'ストリングが同じ桁を調べます
        Dim c As Short
        Dim ret As Short
        ' Positions are compared without sorting, so "123" against "321" gives 1.
        For c = 1 To 3
            ' Mid past a string's end returns an empty string, so a position missing from both
            ' strings counts as equal.
            If Mid(st1, c, 1) = Mid(st2, c, 1) Then
                ret = ret + 1
            End If
        Next
        SameRank_Numbers = ret
    End Function

    Public Function Check_Num(ByVal number As String) As Boolean
        '正規表現のパターンを指定し、RegexオブジェクトのMatchメソッドで調べる
        Dim p As String = "^[0-9]+$"

        ' The pattern accepts only ASCII digits, one or more, so an empty string fails; .NET's $
        ' also matches before a final newline.
        Dim m As System.Text.RegularExpressions.Match = New System.Text.RegularExpressions.Regex(p).Match(number)
        Return m.Success
    End Function

    Public Function Check_3Num(ByVal number As String) As Boolean
        '正規表現のパターンを指定し、RegexオブジェクトのMatchメソッドで調べる
        Dim p As String = "^[0-9]{3}$"

        ' Exactly three digits are required, so "12" and "1234" both fail.
        Dim m As System.Text.RegularExpressions.Match = New System.Text.RegularExpressions.Regex(p).Match(number)
        Return m.Success
    End Function

    Public Function Check_miniNum(ByVal number As String) As Boolean
        'mini用
        '正規表現のパターンを指定し、RegexオブジェクトのMatchメソッドで調べる
        Dim p As String = "^[0-9]{2}$"

        Dim m As System.Text.RegularExpressions.Match = New System.Text.RegularExpressions.Regex(p).Match(number)
        Return m.Success
    End Function
End Class
