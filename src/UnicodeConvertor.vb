Public Class UnicodeConvertor
    Public Function Convert_Unicode(ByVal s As String) As String
        Dim strReturn As String
        Dim EncodingType As System.Text.Encoding = System.Text.Encoding.Unicode
        Dim counter As Integer
        Dim bytes() As Byte = EncodingType.GetBytes(s)

        ' Encoding.Unicode is little-endian, so even indexes hold each character's low byte and odd
        ' indexes its high byte; each is written as two hex digits, high byte first.
        For counter = 0 To bytes.Length - 1 Step 2
            strReturn &= Hex(bytes.GetValue(counter + 1)).PadLeft(2, "0"c) & Hex(bytes.GetValue(counter)).PadLeft(2, "0"c)
        Next

        Return strReturn
    End Function
End Class
