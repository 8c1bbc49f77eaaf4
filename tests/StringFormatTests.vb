Imports Xunit

''' <summary>
''' Kana made half-width as 振込元 does while the holder name is typed,
''' and the helpers that fit names into the transfer file's fields.
''' </summary>
Public Class StringFormatTests

    <Fact>
    Public Sub HolderNameKanaBecomesHalfWidthAsTyped()
        ' 振込元.txt口座名義人_TextChanged replaces each kana run.
        Dim typed = Text.RegularExpressions.Regex.Replace("カ）やまだ　タロウ", "(\p{IsHiragana}|\p{IsKatakana})+", AddressOf StringFormat.ToHarfKatakana)
        Assert.Equal("ｶ）ﾔﾏﾀﾞ　ﾀﾛｳ", typed)
    End Sub

    <Fact>
    Public Sub VoicedSemiVoicedAndSmallKanaOfBothScripts()
        Assert.Equal("ｶﾞｷﾞﾊﾟﾎﾟｬｯｧ", StringFormat.ToHarfKatakana("がぎぱぽゃっぁ"))
        Assert.Equal("ｶﾞｷﾞﾊﾟﾎﾟｬｯｧ", StringFormat.ToHarfKatakana("ガギパポャッァ"))
        Assert.Equal("ｦﾝｳﾞ", StringFormat.ToHarfKatakana("をんヴ"))
        Assert.Equal("ｶﾞｷﾞﾊﾟﾎﾟﾔﾂｱ", StringFormat.HankakuKatakanaToUpper("ｶﾞｷﾞﾊﾟﾎﾟｬｯｧ"))
    End Sub

    <Fact>
    Public Sub FieldsArePaddedOrCutToTheirWidth()
        Assert.Equal("ﾃｽﾄ  ", StringFormat.TrimToLength("ﾃｽﾄ", 5))
        Assert.Equal("ﾃｽﾄｶ", StringFormat.TrimToLength("ﾃｽﾄｶﾞｲｼﾔ", 4))
    End Sub

    <Fact>
    Public Sub QuotesAreTrimmedOnceAtEachEnd()
        Assert.Equal("ﾐｽﾞﾎ", StringFormat.TrimQuoted("""ﾐｽﾞﾎ"""))
        Assert.Equal("ﾐｽﾞﾎ", StringFormat.TrimQuoted("""ﾐｽﾞﾎ"))
        Assert.Equal("""ﾐｽﾞﾎ""", StringFormat.TrimQuoted("""""ﾐｽﾞﾎ"""""))
    End Sub

End Class
