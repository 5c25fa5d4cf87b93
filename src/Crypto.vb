Namespace Passwordstate
    ''' <summary>
    ''' Obfuscates values the page writes into its HTML, such as a password in a copy element's id.
    ''' </summary>
    Public NotInheritable Class Crypto
        ''' <summary>
        ''' XORs each character of the value with the key (repeated) and writes each result as four
        ''' hexadecimal digits, so the text is safe inside an HTML attribute. The page's script
        ''' reverses it with the same key.
        ''' </summary>
        Public Shared Function XOREncryption(ByVal key As String, ByVal value As String) As String
            Dim result As New System.Text.StringBuilder(value.Length * 4)
            For i As Integer = 0 To value.Length - 1
                result.Append((AscW(value(i)) Xor AscW(key(i Mod key.Length))).ToString("x4"))
            Next
            Return result.ToString()
        End Function
    End Class
End Namespace
