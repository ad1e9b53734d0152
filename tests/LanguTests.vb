''' <summary>
''' Checks Langu's three text calls. For language numbers 0 to 3 each call must return an array of a
''' fixed length, 30, 19 and 3, with the expected text at sample slots. For an unhandled number the
''' array keeps its length but every slot is Nothing. Each call must also hand back a new array.
''' </summary>
Public Class LanguTests

    <Theory>
    <InlineData(0, "隨機播放", "播放")>
    <InlineData(1, "随机播放", "播放")>
    <InlineData(2, "Random Play", "Play")>
    <InlineData(3, "ランダム再生", "再生")>
    Sub LanFormSGivesMainWindowTexts(language As Byte, random As String, play As String)
        Dim texts = New Langu().LanFormS(language)
        Assert.Equal(30, texts.Length)
        Assert.Equal(random, texts(7))
        Assert.Equal(play, texts(25))
    End Sub

    <Theory>
    <InlineData(0, "儲存")>
    <InlineData(1, "储存")>
    <InlineData(2, "Save")>
    <InlineData(3, "保存")>
    Sub LanConfSGivesSettingsTexts(language As Byte, save As String)
        Dim texts = New Langu().LanConfS(language)
        Assert.Equal(19, texts.Length)
        Assert.Equal(save, texts(14))
    End Sub

    <Theory>
    <InlineData(0, "軟體資訊")>
    <InlineData(1, "软体资讯")>
    <InlineData(2, "About Tiny Player")>
    <InlineData(3, "について Tiny Player")>
    Sub LanInforSGivesAboutTexts(language As Byte, title As String)
        Dim texts = New Langu().LanInforS(language)
        Assert.Equal(3, texts.Length)
        Assert.Equal(title, texts(0))
        ' The third about text must split into three pieces on vbCrLf, so it holds exactly two
        ' line breaks.
        Assert.Equal(3, texts(2).Split(vbCrLf).Length)
    End Sub

    <Fact>
    Sub NumberWithNoCaseGivesSlotsOfNothing()
        Dim languages As New Langu()
        For Each texts In {languages.LanFormS(4), languages.LanConfS(4), languages.LanInforS(4)}
            Assert.All(texts, Sub(text) Assert.Null(text))
        Next
        ' Even with no texts the lengths still match, so reading a fixed slot such as 25 stays in
        ' range.
        Assert.Equal(30, languages.LanFormS(4).Length)
        Assert.Equal(19, languages.LanConfS(4).Length)
        Assert.Equal(3, languages.LanInforS(4).Length)
    End Sub

    <Fact>
    Sub EachCallGivesAFreshArray()
        Dim languages As New Langu()
        languages.LanFormS(2)(25) = "changed"
        languages.LanConfS(2)(14) = "changed"
        languages.LanInforS(2)(0) = "changed"
        ' These pass only if the writes above landed in arrays that later calls do not return.
        Assert.Equal("Play", languages.LanFormS(2)(25))
        Assert.Equal("Save", languages.LanConfS(2)(14))
        Assert.Equal("About Tiny Player", languages.LanInforS(2)(0))
    End Sub

End Class
