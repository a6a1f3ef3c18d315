Namespace Passwordstate

    Public Class Crypto

        ' XORs each character of the value with the key (repeated), written as "x" and four hex digits a character,
        ' so that the result is safe in an HTML id attribute.
        Public Shared Function XOREncryption(ByVal key As String, ByVal value As String) As String
            Dim result As New System.Text.StringBuilder("x")
            For i As Integer = 0 To value.Length - 1
                result.Append((AscW(value(i)) Xor AscW(key(i Mod key.Length))).ToString("x4"))
            Next
            Return result.ToString()
        End Function

    End Class

End Namespace
