Imports Logic.Logic
Imports Xunit

Public Class StringCastTests

    <Fact>
    Public Sub Konvertiert_Zahlen_Und_Hex()
        Assert.Equal(10L, StringCast.StringToLong("10"))
        ' The decimal text 255 becomes upper-case hex FF, while lower-case hex is accepted when
        ' reading back.
        Assert.Equal("FF", StringCast.GetHexString("255"))
        Assert.Equal(255L, StringCast.HexStringToLong("ff"))
        Assert.Equal("12", StringCast.CString(12))
    End Sub

    <Fact>
    Public Sub StringToLong_Liest_Hex_Nur_Wenn_Dezimal_Scheitert()
        ' "1A" fails as decimal, so it is read as hex, giving 26; text that is neither gives 0.
        Assert.Equal(26L, StringCast.StringToLong("1A"))
        Assert.Equal(0L, StringCast.StringToLong("xyz"))
    End Sub

    <Fact>
    Public Sub Unlesbares_Bleibt_Oder_Wird_Null()
        ' GetHexString returns unreadable input unchanged, and CString turns Nothing into an empty
        ' string.
        Assert.Equal("abc", StringCast.GetHexString("abc"))
        Assert.Equal(0L, StringCast.HexStringToLong("xyz"))
        Assert.Equal("", StringCast.CString(Nothing))
    End Sub

End Class
