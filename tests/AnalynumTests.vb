''' <summary>
''' Checks, with fixed three-digit inputs, the Analynum helpers that the main form uses for its
''' statistics and input checks: sorting, double and odd counts, shared and positional digit
''' comparisons, box matching, shuffling and the digit-pattern validators.
''' </summary>
Public Class AnalynumTests

    Private ReadOnly ana As New Analynum

    <Fact>
    Public Sub SortNum_OrdersTheThreeDigits()
        Assert.Equal("123", ana.sort_num("312"))
        Assert.Equal("099", ana.sort_num("990"))
        Assert.Equal("055", ana.sort_num("505"))
    End Sub

    <Fact>
    Public Sub DouNum_IsZeroForASingleTwoForADoubleThreeForATriple()
        Assert.Equal(0, ana.dou_num("123"))
        Assert.Equal(2, ana.dou_num("121"))
        Assert.Equal(3, ana.dou_num("777"))
    End Sub

    <Fact>
    Public Sub Dou2Numbers_CountsTheDistinctDigitsBothShare()
        Assert.Equal(2, ana.Dou_2numbers("112", "129"))
        ' Shared digits are counted once each, so two identical triples share only one digit.
        Assert.Equal(1, ana.Dou_2numbers("111", "111"))
        Assert.Equal(0, ana.Dou_2numbers("123", "456"))
    End Sub

    <Fact>
    Public Sub CompareBox_MatchesTheSameDigitsInAnyOrder()
        Assert.True(ana.Compare_Box("123", "312"))
        Assert.True(ana.Compare_Box("112", "211"))
        Assert.False(ana.Compare_Box("123", "124"))
        Assert.False(ana.Compare_Box("112", "122"))
    End Sub

    <Fact>
    Public Sub OddEven_CountsTheOddDigits()
        Assert.Equal(3, ana.Odd_Even("135"))
        Assert.Equal(1, ana.Odd_Even("120"))
        Assert.Equal(0, ana.Odd_Even("246"))
    End Sub

    <Fact>
    Public Sub ShuffleNumbers_MixesOnlyTheFirstThreeAndKeepsTheirValues()
        ' One shuffle may leave the order as it was, so the test repeats twenty times and needs
        ' only one run that moves the first two numbers, while the fourth element must never move.
        Dim mixed As Boolean = False
        For run As Integer = 1 To 20
            Dim numbers() As Integer = {1, 2, 3, 9}
            ana.Shuffle_Numbers(numbers)
            Assert.Equal(9, numbers(3))
            Assert.Equal(New Integer() {1, 2, 3}, numbers.Take(3).OrderBy(Function(n) n))
            If numbers(0) <> 1 OrElse numbers(1) <> 2 Then mixed = True
        Next
        Assert.True(mixed)
    End Sub

    <Fact>
    Public Sub SameRankNumbers_ComparesPositionsWithoutSorting()
        ' "123" and "321" agree only in the middle place, hence 1.
        Assert.Equal(1, CInt(ana.SameRank_Numbers("123", "321")))
        Assert.Equal(3, CInt(ana.SameRank_Numbers("123", "123")))
        Assert.Equal(0, CInt(ana.SameRank_Numbers("123", "231")))
    End Sub

    <Fact>
    Public Sub CheckNum_Check3Num_CheckMiniNum_AcceptOnlyTheirDigitPatterns()
        Assert.True(ana.Check_Num("1234"))
        Assert.False(ana.Check_Num("12a"))
        Assert.False(ana.Check_Num(""))
        Assert.False(ana.Check_Num("-1"))
        Assert.True(ana.Check_3Num("012"))
        Assert.False(ana.Check_3Num("12"))
        Assert.False(ana.Check_3Num("1234"))
        Assert.False(ana.Check_3Num("1 2"))
        Assert.True(ana.Check_miniNum("09"))
        Assert.False(ana.Check_miniNum("9"))
        Assert.False(ana.Check_miniNum("123"))
    End Sub
End Class
