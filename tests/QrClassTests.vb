Public Class QrClassTests

    ' Expected values are the Base64 of the XOR, worked out outside the code.
    <Theory>
    <InlineData("QR-CODE-TEXT", "key", "OjdUKCo9LkgtLj0t")>
    <InlineData("", "key", "")>
    Public Sub DotNetCallerGetsBase64OfTextXoredWithRepeatingKey(text As String, key As String, expected As String)
        Assert.Equal(expected, New QrClass_DotNet().QrEncDec(text, key))
    End Sub

    <Fact>
    Public Sub Vb6CallerReachesClassLateBound()
        Dim qr As Object = CreateObject("cyvoVia.QrClass_Vb6")
        Assert.Equal("OjdUKCo9LkgtLj0t", qr.QrEncDec("QR-CODE-TEXT", "key"))
    End Sub

End Class
