''' <summary>The rules of RefDLL's helpers, each branch that its comment names.</summary>
Public Class RefDLLTests

    <Fact>
    Public Sub Txt2ByteGivesAnsiCodesOrOneZero()
        ' Letters map to their codes, while empty or Nothing gives a single zero byte rather than
        ' an empty array.
        Assert.Equal(New Byte() {65, 66}, RefDLL.Txt2Byte("AB"))
        Assert.Equal(New Byte() {0}, RefDLL.Txt2Byte(""))
        Assert.Equal(New Byte() {0}, RefDLL.Txt2Byte(Nothing))
    End Sub

    <Fact>
    Public Sub ErrChkNamesOneToFour()
        Assert.Equal("Response Timeout.", RefDLL.ErrChk(1))
        Assert.Equal("Over Run Error.", RefDLL.ErrChk(2))
        Assert.Equal("Frame Size Error.", RefDLL.ErrChk(3))
        Assert.Equal("Incorrect FCS.", RefDLL.ErrChk(4))
        ' Codes outside 1 to 4, such as 0 and 5, fall to the generic message.
        Assert.Equal("Other Error In DLL.", RefDLL.ErrChk(0))
        Assert.Equal("Other Error In DLL.", RefDLL.ErrChk(5))
    End Sub

    <Fact>
    Public Sub CparamThrowsWhereTxt2ByteDoesNot()
        Assert.Equal(New Byte() {65, 66}, RefDLL.Cparam("AB"))
        Assert.Equal(New Byte() {0}, RefDLL.Cparam(""))
        ' Cparam matches Txt2Byte for text and for empty input, but Nothing must throw.
        Assert.ThrowsAny(Of Exception)(Function() RefDLL.Cparam(Nothing))
    End Sub

    <Fact>
    Public Sub BparamShowsAtMostSevenBytes()
        Assert.Equal("01 AB ", RefDLL.Bparam(New Byte() {1, &HAB}))
        ' Eight bytes give only the first seven, each as two uppercase hex digits followed by a
        ' space.
        Assert.Equal("01 02 03 04 05 06 07 ", RefDLL.Bparam(New Byte() {1, 2, 3, 4, 5, 6, 7, 8}))
        Assert.Equal("", RefDLL.Bparam(New Byte() {}))
    End Sub

    <Fact>
    Public Sub StoUSWritesTwosComplementHex()
        Assert.Equal("FF", RefDLL.StoUS("-1"))
        Assert.Equal("FFFF", RefDLL.StoUS("-1", 2))
        ' Text that is not a number gives zero, padded to the byte count.
        Assert.Equal("00", RefDLL.StoUS("abc"))
        Assert.Equal("0000", RefDLL.StoUS("abc", 2))
        ' 300 gives "12C", so a value past one byte is written in full rather than cut to two
        ' digits.
        Assert.Equal("02", RefDLL.StoUS("2.5"))
        Assert.Equal("12C", RefDLL.StoUS("300"))
        Dim result As String = Nothing
        ' 70000 does not fit two bytes, so a message box is shown and the result is "00".
        Assert.NotNull(Answer("OK", Sub() result = RefDLL.StoUS("70000", 2)))
        Assert.Equal("00", result)
    End Sub

    <Fact>
    Public Sub UStoSReadsTwosComplement()
        Assert.Equal("-1", RefDLL.UStoS(&HFF))
        Assert.Equal("127", RefDLL.UStoS(127))
        ' A value wider than the width is not read as negative: &H1FF gives 255, not -1.
        Assert.Equal("255", RefDLL.UStoS(&H1FF))
        Assert.Equal("-1", RefDLL.UStoS(&HFFFF, 2))
    End Sub
End Class
