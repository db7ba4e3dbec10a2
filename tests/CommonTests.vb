''' <summary>
''' Checks the shared helper class in one pass: byte-length counting, the text-box length check that
''' writes a count into a second box and colours the input by its limit, and the conversions that
''' turn null, DBNull or non-numeric input into zero, minus one or an empty string.
''' </summary>
Public Class CommonTests

    <Fact>
    Public Sub ByteLengthLengthCheckAndConversions()
        Dim cm As New clsCommon
        Assert.Equal(6, cm.LenB("ab日本"))
        Assert.Equal(0, cm.LenB(Nothing))

        ' "●" (2 bytes) stands for iRepLen full-width characters: "ab●" counts 2 + 5 * 2 = 12.
        Dim tb As New TextBox With {.Text = "ab●"}
        Dim cnt As New TextBox
        cm.checkTextBoxTextLen(12, 5, tb, cnt)
        Assert.Equal("12", cnt.Text)
        Assert.Equal(Color.White, tb.BackColor)
        cm.checkTextBoxTextLen(11, 5, tb, cnt)
        Assert.Equal(Color.Red, tb.BackColor)
        tb.Text = "あいう"
        cm.checkTextBoxTextLen(5, 5, tb, cnt)
        ' Three full-width characters count 3 * 2 = 6, over the limit of 5, so the box turns red.
        Assert.Equal("6", cnt.Text)
        Assert.Equal(Color.Red, tb.BackColor)

        Assert.Equal(42, cm.nullToIntZero(" 42 "))
        Assert.Equal(0, cm.nullToIntZero("4x"))
        Assert.Equal(0, cm.nullToIntZero(DBNull.Value))
        Assert.Equal(7, cm.textToMinus("7"))
        Assert.Equal(-1, cm.textToMinus("x"))
        Assert.Equal(-1, cm.textToMinus(Nothing))
        Assert.Equal(String.Empty, cm.nullCheck(Nothing))
        Assert.Equal(String.Empty, cm.nullCheck(DBNull.Value))
        Assert.Equal("5", cm.nullCheck(5))
    End Sub

End Class
