Imports lanvaVex

Public Class WSConvertTests
    <Fact>
    Public Sub EmptyTextConvertsToZero()
        ' Both empty text and Nothing give 0 rather than throwing.
        Assert.Equal(0, WSConvert.ToInt32(""))
        Assert.Equal(0, WSConvert.ToInt32(Nothing))
        Assert.Equal(0.0F, WSConvert.ToSingle(""))
    End Sub

    <Fact>
    Public Sub NumericTextConverts()
        Assert.Equal(42, WSConvert.ToInt32("42"))
        Assert.Equal(2.5F, WSConvert.ToSingle("2.5"))
    End Sub

    <Fact>
    Public Sub NonNumericTextThrows()
        ' The call is wrapped in a lambda so Assert.Throws can run it; non-numeric text throws
        ' FormatException instead of giving 0.
        Assert.Throws(Of FormatException)(Function() WSConvert.ToInt32("abc"))
    End Sub

    <Fact>
    Public Sub OnlyOneIsTrue()
        ' Only the text "1" gives True; the word "true" gives False.
        Assert.Equal(Of Object)(True, WSConvert.ToBoolean("1"))
        Assert.Equal(Of Object)(False, WSConvert.ToBoolean("0"))
        Assert.Equal(Of Object)(False, WSConvert.ToBoolean("true"))
    End Sub
End Class
