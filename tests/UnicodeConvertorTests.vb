Public Class UnicodeConvertorTests

    <Fact>
    Public Sub Convert_Unicode_GivesFourHexDigitsPerCharacter()
        Assert.Equal("00410042", New UnicodeConvertor().Convert_Unicode("AB"))
    End Sub

End Class
