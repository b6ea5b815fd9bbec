Public Class StringHelpersTests

    <Fact>
    Public Sub DecodeBase64TextReadsUtf16AndRefusesMalformedText()
        Dim encoded As String = System.Convert.ToBase64String(System.Text.Encoding.Unicode.GetBytes("Ariete ♈"))
        Assert.Equal("Ariete ♈", StringHelpers.DecodeBase64Text(encoded))
        Assert.Throws(Of System.FormatException)(Function() StringHelpers.DecodeBase64Text("not base64!"))
    End Sub

    <Fact>
    Public Sub InvertCharsKeepsTheLowByteInverted()
        Assert.Equal(ChrW(190), StringHelpers.InvertChars("A"))
        Assert.Equal("Az", StringHelpers.InvertChars(StringHelpers.InvertChars("Az")))
        Assert.Equal(ChrW(255 - &H48), StringHelpers.InvertChars(ChrW(&H2648)))
    End Sub

End Class
