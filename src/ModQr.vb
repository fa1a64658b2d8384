''' <summary>
''' Each character's code is XORed with the key character at the same position, cycling the key, and
''' the bytes are returned as Base64.
''' </summary>
Module ModQr
    Friend Function XOREncDec(ByVal textToEncrypt As String, ByVal key As String) As String
        Dim resultbins(textToEncrypt.Length - 1) As Byte
        For i As Integer = 0 To textToEncrypt.Length - 1
            Dim c As Char = textToEncrypt(i)
            ' The key repeats by position: with an 8-character key, index 9 uses key(1). An empty
            ' key makes Mod throw.
            Dim k As Char = key(i Mod key.Length)
            resultbins(i) = CByte(Asc(c) Xor Asc(k))
        Next
        Return Convert.ToBase64String(resultbins)
    End Function
End Module
