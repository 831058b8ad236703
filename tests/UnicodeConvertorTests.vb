''' <summary>
''' Checks that Convert_Unicode writes each character as four uppercase hex digits of its UTF-16
''' code unit, including control and non-Latin characters.
''' </summary>
Public Class UnicodeConvertorTests

    <Fact>
    Public Sub Convert_Unicode_GivesFourHexDigitsPerCharacter()
        Assert.Equal("00410042", New UnicodeConvertor().Convert_Unicode("AB"))
        Assert.Equal("0009000A", New UnicodeConvertor().Convert_Unicode(vbTab & vbLf))
        Assert.Equal("03B14E2D", New UnicodeConvertor().Convert_Unicode(ChrW(&H3B1) & ChrW(&H4E2D)))
    End Sub

End Class
