Imports System.Text

Namespace Passwordstate

    Public Class Crypto

        ' The text XOR-ed with the key repeated over it, written as hexadecimal so it can stand in a URL path.
        Public Shared Function XOREncryption(ByVal Key As String, ByVal Text As String) As String
            Dim TextBytes As Byte() = Encoding.UTF8.GetBytes(Text)
            Dim KeyBytes As Byte() = Encoding.UTF8.GetBytes(Key)
            Dim Result As New StringBuilder
            For i As Integer = 0 To TextBytes.Length - 1
                Result.Append((TextBytes(i) Xor KeyBytes(i Mod KeyBytes.Length)).ToString("x2"))
            Next
            Return Result.ToString
        End Function

    End Class

End Namespace
