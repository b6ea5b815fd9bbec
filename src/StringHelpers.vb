Friend Class StringHelpers

    Private Shared m_Debugging As Boolean
    Private Shared b_Apply_CrackCheck As Boolean = False
    Private Shared b_Apply_AntiDebug As Boolean = False
    Private Shared b_AntiVM As Boolean = False

    Friend Shared Sub SetEnabled(ByVal debugging As Boolean)

    End Sub

    ''' <summary>
    ''' Keeps only each character's low byte and replaces it with 255 minus it, e.g. "A" (65)
    ''' becomes character 190; running it twice restores only characters below 256.
    ''' </summary>
    Friend Shared Function InvertChars(ByVal text As String) As String
        Dim decryptString As String = ""
        For i As Integer = 0 To text.Length - 1
            decryptString &= ChrW(255 - (AscW(text.Chars(i)) And 255))
        Next
        Return decryptString
    End Function

    ''' <summary>
    ''' Decoded bytes are read as UTF-16 little-endian; malformed Base64 throws FormatException.
    ''' </summary>
    Friend Shared Function DecodeBase64Text(ByVal text As String) As String
        Dim tBytes() As Byte = System.Convert.FromBase64String(text)
        Return System.Text.Encoding.Unicode.GetString(tBytes, 0, tBytes.Length)
    End Function

    Friend Shared Function GetZeroCount() As Integer
        Return 0
    End Function

    Friend Shared Function GetNullObject() As Object
        Return Nothing
    End Function

    Friend Shared Sub Reset()
    End Sub

End Class
