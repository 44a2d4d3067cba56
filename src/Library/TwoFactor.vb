Namespace TwoFactor

    ''' <summary>Google Authenticator (TOTP) keys.</summary>
    Public Class GoogleTOTP

        ''' <summary>A new random 10-byte secret key, from a cryptographic random source.</summary>
        Public Function GenerateEncryptedGoogleTFSecretKey() As Byte()
            ' Ten bytes are 80 bits, which Base32Encode turns into exactly 16 characters with no
            ' "=" padding.
            Dim _Key(9) As Byte
            Using _Random As System.Security.Cryptography.RandomNumberGenerator = System.Security.Cryptography.RandomNumberGenerator.Create()
                _Random.GetBytes(_Key)
            End Using
            Return _Key
        End Function

    End Class

    Public Class Transcoder

        Private Const Alphabet As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ234567"

        ''' <summary>The bytes in Base32 (RFC 4648), padded with "=" to a multiple of 8 characters.</summary>
        Public Shared Function Base32Encode(ByVal Key As Byte()) As String
            Dim _Result As New System.Text.StringBuilder
            Dim _Buffer As Integer = 0
            Dim _Bits As Integer = 0

            For Each _Byte As Byte In Key
                ' Shifts the byte in below the leftover bits, of which there are at most four, so
                ' the buffer holds at most 12 bits. Each 5-bit group is taken from the top.
                _Buffer = (_Buffer << 8) Or _Byte
                _Bits += 8
                While _Bits >= 5
                    _Result.Append(Alphabet((_Buffer >> (_Bits - 5)) And 31))
                    _Bits -= 5
                End While
                ' Masks off the bits already written out, keeping only the remainder for the next
                ' byte.
                _Buffer = _Buffer And ((1 << _Bits) - 1)
            Next
            ' A last group of fewer than five bits is filled on the right with zeros. Example: one
            ' byte gives two characters, then six "=" to reach eight.
            If _Bits > 0 Then _Result.Append(Alphabet((_Buffer << (5 - _Bits)) And 31))
            While _Result.Length Mod 8 <> 0
                _Result.Append("="c)
            End While

            Return _Result.ToString()
        End Function

    End Class

End Namespace
