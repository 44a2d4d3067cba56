Namespace Passwordstate

    ''' <summary>
    ''' Random passwords, PINs and secrets, drawn from a cryptographic random source.
    ''' </summary>
    Public Class RandomPassword

        ''' <summary>
        ''' Character sets added to the pool in this order. A character that is already in the pool
        ''' from an earlier set, or that OtherCharacters repeats, is kept only once by the filter
        ''' below.
        ''' </summary>
        Private Const LowerCase As String = "abcdefghijklmnopqrstuvwxyz"
        Private Const UpperCase As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Private Const Numbers As String = "0123456789"
        Private Const Symbols As String = "!#$%&*+-=?@^_~"
        Private Const Brackets As String = "()[]{}<>"

        ''' <summary>
        ''' A random password of MinLength to MaxLength characters (prefix and suffix included),
        ''' drawn from the chosen character sets less ExcludedCharacters.
        ''' AllowRepeatedCharacters: a character may occur more than once. MinimumNumbers,
        ''' MaximumNumbers (0: no maximum) and MinimumSymbols bound how many digits and symbols
        ''' (symbols, brackets, other characters, spaces) it holds. NumberPosition: "D" digits
        ''' anywhere, "S" all at the start, "E" all at the end. PasswordType "P" (random
        ''' characters) is the only type made here.
        ''' </summary>
        Public Shared Function Generate(ByVal AllowRepeatedCharacters As Boolean, ByVal IncludeSpaces As Boolean, ByVal MinLength As Integer, ByVal MaxLength As Integer,
                                        ByVal IncludeLowerCase As Boolean, ByVal IncludeUpperCase As Boolean, ByVal IncludeNumbers As Boolean, ByVal IncludeSymbols As Boolean,
                                        ByVal IncludeBrackets As Boolean, ByVal IncludeOtherCharacters As Boolean, ByVal OtherCharacters As String,
                                        ByVal UsePrefix As Boolean, ByVal Prefix As String, ByVal MinimumNumbers As Integer, ByVal MaximumNumbers As Integer,
                                        ByVal PasswordType As String, ByVal NumberPosition As String, ByVal MinimumSymbols As Integer, ByVal ExcludedCharacters As String,
                                        ByVal UseSuffix As Boolean, ByVal Suffix As String) As String
            ' OtherCharacters may be Nothing, and then it adds nothing. Spaces and other
            ' characters count as symbols when the body is scored.
            Dim _Pool As String = ""
            If IncludeLowerCase Then _Pool &= LowerCase
            If IncludeUpperCase Then _Pool &= UpperCase
            If IncludeNumbers Then _Pool &= Numbers
            If IncludeSymbols Then _Pool &= Symbols
            If IncludeBrackets Then _Pool &= Brackets
            If IncludeSpaces Then _Pool &= " "
            If IncludeOtherCharacters Then _Pool &= If(OtherCharacters, "")

            Dim _Characters As New System.Text.StringBuilder
            For Each _Char As Char In _Pool
                ' Keeps the first occurrence of each character and drops excluded ones, so every
                ' pool character is unique. Example: lower case plus OtherCharacters "ab!" with
                ' ExcludedCharacters "l" gives the 25 letters other than l, then "!".
                If If(ExcludedCharacters, "").IndexOf(_Char) < 0 And _Characters.ToString().IndexOf(_Char) < 0 Then _Characters.Append(_Char)
            Next
            _Pool = _Characters.ToString()

            Dim _Start As String = If(UsePrefix, If(Prefix, ""), "")
            Dim _End As String = If(UseSuffix, If(Suffix, ""), "")
            ' The total length is a uniform pick in MinLength..MaxLength, and the prefix and
            ' suffix are taken out of it. MaxLength must be at least MinLength so that the count
            ' passed on is positive. Example: 8..12 calls RandomNumber(5), which gives 0..4, so
            ' the total is 8..12; with prefix "ab" and suffix "!" the body is 5..9.
            Dim _Length As Integer = MinLength + RandomNumber(MaxLength - MinLength + 1) - _Start.Length - _End.Length
            If _Length < 0 Then Throw New System.ArgumentException("The prefix and suffix are longer than the password.")
            ' A zero-length body needs no pool, so the prefix and suffix alone may fill the
            ' password.
            If _Length > 0 And _Pool = "" Then Throw New System.ArgumentException("No characters to draw from.")
            ' Without repeats, each draw removes its character from the working copy, so the body
            ' cannot be longer than the pool.
            If Not AllowRepeatedCharacters And _Length > _Pool.Length Then Throw New System.ArgumentException("Too few characters to draw from without repeats.")

            ' Each attempt draws a whole new body, and the first one that meets the digit and
            ' symbol counts is returned. Bounds that no body can meet use up all 10000 attempts.
            For _Attempt As Integer = 1 To 10000
                Dim _Available As String = _Pool
                Dim _Body As New System.Text.StringBuilder
                Dim _Digits As Integer = 0
                Dim _SymbolCount As Integer = 0

                For i As Integer = 1 To _Length
                    Dim _Char As Char = _Available(RandomNumber(_Available.Length))
                    ' The pool holds each character once, so IndexOf finds the one just drawn.
                    If Not AllowRepeatedCharacters Then _Available = _Available.Remove(_Available.IndexOf(_Char), 1)
                    _Body.Append(_Char)
                    ' Only the body is counted, so prefix and suffix characters never count toward
                    ' the minimums. Anything that is neither a digit nor a letter is a symbol,
                    ' spaces and brackets included.
                    If Char.IsDigit(_Char) Then
                        _Digits += 1
                    ElseIf Not Char.IsLetter(_Char) Then
                        _SymbolCount += 1
                    End If
                Next

                ' MaximumNumbers 0 removes the upper bound. Example: with MinimumNumbers 2 and
                ' MaximumNumbers 3, the body "a7x9!" has 2 digits and 1 symbol, so it passes when
                ' MinimumSymbols is at most 1.
                If _Digits >= MinimumNumbers And (MaximumNumbers = 0 Or _Digits <= MaximumNumbers) And _SymbolCount >= MinimumSymbols Then
                    Dim _Result As String = _Body.ToString()
                    ' Splitting keeps each group's own order. Example: the body "a1b2" becomes
                    ' "12ab" for "S" and "ab12" for "E"; "D" or any other value leaves it as
                    ' drawn.
                    Dim _DigitsOnly As String = New String(System.Array.FindAll(_Result.ToCharArray(), AddressOf Char.IsDigit))
                    Dim _Others As String = New String(System.Array.FindAll(_Result.ToCharArray(), Function(c) Not Char.IsDigit(c)))
                    If NumberPosition = "S" Then _Result = _DigitsOnly & _Others
                    If NumberPosition = "E" Then _Result = _Others & _DigitsOnly
                    Return _Start & _Result & _End
                End If
            Next

            Throw New System.InvalidOperationException("No password meets the minimum and maximum counts.")
        End Function

        ' A uniform random number from 0 to Count - 1.
        Private Shared Function RandomNumber(ByVal Count As Integer) As Integer
            Dim _Bytes(3) As Byte
            ' Rejects the top partial block so that each remainder is equally likely. Example:
            ' Count 10 gives MaxValue Mod 10 = 5 and a limit of 4294967290, which leaves 429496729
            ' full blocks of ten. Count must be at least 1.
            Dim _Limit As UInteger = CUInt(UInteger.MaxValue - (UInteger.MaxValue Mod CUInt(Count)))
            Dim _Value As UInteger

            Using _Random As System.Security.Cryptography.RandomNumberGenerator = System.Security.Cryptography.RandomNumberGenerator.Create()
                Do
                    _Random.GetBytes(_Bytes)
                    _Value = System.BitConverter.ToUInt32(_Bytes, 0)
                Loop While _Value >= _Limit
            End Using

            Return CInt(_Value Mod CUInt(Count))
        End Function

    End Class

End Namespace
