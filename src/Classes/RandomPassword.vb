Imports System.Security.Cryptography
Imports System.Text

Namespace Passwordstate

    Public Class RandomPassword

        Private Const SimilarChars As String = "il1Lo0O"
        Private Const DefaultSpecialChars As String = "!@#$%^&*-_=+;:,.?"

        ' A password of MinLength to MaxLength characters drawn from a cryptographic random generator,
        ' from the character sets asked for. PasswordType "P" (characters) and CaseType "D" (each
        ' character's case as drawn) are the ones this build offers.
        Public Shared Function Generate(ByVal IncludeLowerAlpha As Boolean, ByVal IncludeUpperAlpha As Boolean, ByVal MinLength As Integer, ByVal MaxLength As Integer,
                                        ByVal IncludeSpecialChars As Boolean, ByVal IncludeBrackets As Boolean, ByVal IncludeNumbers As Boolean, ByVal IncludeSpaces As Boolean,
                                        ByVal ExcludeSimilarChars As Boolean, ByVal LimitLowerAlpha As Boolean, ByVal LowerAlphaChars As String,
                                        ByVal LimitUpperAlpha As Boolean, ByVal UpperAlphaChars As String, ByVal MinNumbers As Integer, ByVal MaxNumbers As Integer,
                                        ByVal PasswordType As String, ByVal CaseType As String, ByVal MinSpecialChars As Integer, ByVal SpecialChars As String,
                                        ByVal StartWithLetter As Boolean, ByVal ExcludeChars As String) As String

            If (PasswordType <> "P" Or CaseType <> "D") Then
                Throw New NotSupportedException("Only PasswordType P and CaseType D are offered.")
            End If

            Dim Letters As String = ""
            If (IncludeLowerAlpha) Then Letters &= If(LimitLowerAlpha, LowerAlphaChars, "abcdefghijklmnopqrstuvwxyz")
            If (IncludeUpperAlpha) Then Letters &= If(LimitUpperAlpha, UpperAlphaChars, "ABCDEFGHIJKLMNOPQRSTUVWXYZ")
            Dim Numbers As String = If(IncludeNumbers, "0123456789", "")
            Dim Specials As String = ""
            If (IncludeSpecialChars) Then Specials &= If(SpecialChars = "", DefaultSpecialChars, SpecialChars)
            If (IncludeBrackets) Then Specials &= "()[]{}<>"
            If (IncludeSpaces) Then Specials &= " "

            Letters = Usable(Letters, ExcludeSimilarChars, ExcludeChars)
            Numbers = Usable(Numbers, ExcludeSimilarChars, ExcludeChars)
            Specials = Usable(Specials, ExcludeSimilarChars, ExcludeChars)

            Using Rng As New RNGCryptoServiceProvider
                Dim Length As Integer = MinLength + RandomIndex(Rng, MaxLength - MinLength + 1)
                Dim Password As New List(Of Char)
                Dim NumberCount As Integer = If(Numbers = "", 0, MinNumbers)
                For i As Integer = 1 To NumberCount
                    Password.Add(Numbers(RandomIndex(Rng, Numbers.Length)))
                Next
                For i As Integer = 1 To If(Specials = "", 0, MinSpecialChars)
                    Password.Add(Specials(RandomIndex(Rng, Specials.Length)))
                Next
                While Password.Count < Length
                    Dim Pool As String = Letters & Specials & If(NumberCount < MaxNumbers, Numbers, "")
                    Dim c As Char = Pool(RandomIndex(Rng, Pool.Length))
                    If (Numbers.IndexOf(c) >= 0) Then NumberCount += 1
                    Password.Add(c)
                End While

                ' Shuffle, so the required characters are not always first.
                For i As Integer = Password.Count - 1 To 1 Step -1
                    Dim j As Integer = RandomIndex(Rng, i + 1)
                    Dim t As Char = Password(i) : Password(i) = Password(j) : Password(j) = t
                Next
                If (StartWithLetter) Then
                    Dim First As Integer = Password.FindIndex(Function(ch) Letters.IndexOf(ch) >= 0)
                    If (First > 0) Then
                        Dim t As Char = Password(0) : Password(0) = Password(First) : Password(First) = t
                    End If
                End If
                Return New String(Password.ToArray())
            End Using
        End Function

        Private Shared Function Usable(ByVal Chars As String, ByVal ExcludeSimilarChars As Boolean, ByVal ExcludeChars As String) As String
            Dim Result As New StringBuilder
            For Each c As Char In Chars
                If (ExcludeChars.IndexOf(c) < 0 AndAlso Not (ExcludeSimilarChars AndAlso SimilarChars.IndexOf(c) >= 0)) Then
                    Result.Append(c)
                End If
            Next
            Return Result.ToString
        End Function

        ' A uniform random number from 0 to Count - 1.
        Private Shared Function RandomIndex(ByVal Rng As RandomNumberGenerator, ByVal Count As Integer) As Integer
            Dim Bytes(3) As Byte
            Dim Limit As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod CUInt(Count))
            Dim Value As UInteger
            Do
                Rng.GetBytes(Bytes)
                Value = BitConverter.ToUInt32(Bytes, 0)
            Loop While Value >= Limit
            Return CInt(Value Mod CUInt(Count))
        End Function

    End Class

End Namespace
