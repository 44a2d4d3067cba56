Namespace Passwordstate

    Public Class Common

        ''' <summary>True when Value is not empty and holds only hexadecimal digits (0-9, a-f, A-F).</summary>
        Public Shared Function IsHex(ByVal Value As String) As Boolean
            If Value Is Nothing OrElse Value = "" Then Return False
            For Each _Char As Char In Value
                If "0123456789abcdefABCDEF".IndexOf(_Char) < 0 Then Return False
            Next
            Return True
        End Function

    End Class

    Public Class Crypto

        ''' <summary>
        ''' The bytes a hex string spells, in Base32 (RFC 4648). An odd number of digits is read
        ''' with a leading 0.
        ''' </summary>
        Public Shared Function HexStringToBase32String(ByVal Hex As String) As String
            If Hex.Length Mod 2 = 1 Then Hex = "0" & Hex
            Dim _Bytes(Hex.Length \ 2 - 1) As Byte
            For i As Integer = 0 To _Bytes.Length - 1
                _Bytes(i) = System.Convert.ToByte(Hex.Substring(i * 2, 2), 16)
            Next
            Return Global.TwoFactor.Transcoder.Base32Encode(_Bytes)
        End Function

    End Class

End Namespace
