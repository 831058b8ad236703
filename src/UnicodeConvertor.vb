Public Class UnicodeConvertor
    Public Function Convert_Unicode(ByVal s As String) As String
        Dim strReturn As String
        Dim EncodingType As System.Text.Encoding = System.Text.Encoding.Unicode
        Dim counter As Integer
        Dim bytes() As Byte = EncodingType.GetBytes(s)

        ' Encoding.Unicode is little-endian, so even indexes hold each character's low byte; high
        ' bytes are skipped.
        For counter = 0 To bytes.Length - 1 Step 2
            strReturn &= "00" & Hex(bytes.GetValue(counter)).ToString
        Next

        Return strReturn
    End Function
End Class
