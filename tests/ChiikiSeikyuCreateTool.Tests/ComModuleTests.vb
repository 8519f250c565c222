Imports ChiikiSeikyuCreateTool

' 和暦・西暦変換と入力チェック（ComModule）の規則
Public Class ComModuleTests

    <Fact>
    Public Sub 元号リストは空白行と指定元号以降を返す()
        ' With 4 the list starts at 平成. Row 0 is a blank entry whose value column holds "0", and
        ' the display column of later rows carries a leading space.
        Dim lst = GetEraNameList(4)
        Assert.Equal("", lst(0, 0))
        Assert.Equal("0", lst(0, 1))
        Assert.Equal("平成", lst(1, 1))
        Assert.Equal("令和", lst(2, 1))
        Assert.Equal(" 令和", lst(2, 0))
        ' 空白行なしは先頭から元号が並ぶ
        Dim noSpace = GetEraNameList(4, False)
        Assert.Equal("平成", noSpace(0, 1))
        Assert.Equal(2, noSpace.GetLength(0))
    End Sub

    <Fact>
    Public Sub 和暦と西暦は相互に変換される()
        Assert.Equal("20240401", WarekiToSeireki("令和06年04月01日", "ggyy年MM月dd日"))
        Assert.Equal("201904", WarekiToSeireki("平成31年04月", "ggyy年MM月"))
        Assert.Equal("令和01年05月01日", SeirekiToWareki("20190501", "yyyyMMdd"))
        Assert.Equal("平成31年04月", SeirekiToWareki("201904", "yyyyMM"))
        Assert.ThrowsAny(Of FormatException)(Function() WarekiToSeireki("令和06年13月01日", "ggyy年MM月dd日"))
    End Sub

    <Fact>
    Public Sub 和暦チェックは存在しない日付と書式違いを拒む()
        ' 令和06 is a leap year and 令和05 is not. The year must be two digits, and 平成32 is refused
        ' because 平成 ends in its year 31.
        Assert.True(CheckWareki("令和06年02月29日", "ggyy年MM月dd日"))
        Assert.False(CheckWareki("令和05年02月29日", "ggyy年MM月dd日"))
        Assert.False(CheckWareki("令和6年02月01日", "ggyy年MM月dd日"))
        Assert.False(CheckWareki("平成32年01月01日", "ggyy年MM月dd日"))
    End Sub

    <Fact>
    Public Sub 入力チェック関数は文字種と桁を判定する()
        Assert.True(IsHhmm("23:59")) : Assert.True(IsHhmm("0930")) : Assert.False(IsHhmm("24:00"))
        Assert.True(IsHalfNumber("0123")) : Assert.False(IsHalfNumber("12a"))
        Assert.True(IsHalfAlphaNumber("Ab12")) : Assert.False(IsHalfAlphaNumber("Ａb12"))
        Assert.True(IsHalfKana("ｱｲｳ ｴｵ")) : Assert.False(IsHalfKana("アイウ"))
        Assert.True(IsZenkaku("事業所")) : Assert.False(IsZenkaku("事業所A"))
        ' An empty string passes the length check, while a non-empty string shorter than the given
        ' length fails.
        Assert.True(IsLength("", 3)) : Assert.False(IsLength("12", 3))
    End Sub

    <Fact>
    Public Sub コード表はTEXT_MとVALUE_Mで作られる()
        Dim dt As New DataTable
        ' The list's blank row becomes table row 0, so the three list rows give three table rows,
        ' and 平成 sits at index 1 with list column 1 stored as VALUE_M.
        fncCreateDataTable(dt, GetEraNameList(4))
        Assert.Equal(3, dt.Rows.Count)
        Assert.Equal("平成", dt.Rows(1)("VALUE_M"))
    End Sub
End Class
