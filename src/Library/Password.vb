Namespace Passwordstate

    ''' <summary>
    ''' Password strength: the score the client meter (PasswordStrength) shows for the same values.
    ''' </summary>
    Public Class Password

        ''' <summary>
        ''' A score from 0 to 100. CalculationWeightings ("length;numbers;casing;symbols", four
        ''' integers summing to 100, else 25 each) shares out the points; each part earns its share
        ''' in the measure the password meets the preferred length and the minimums.
        ''' </summary>
        Public Shared Function getPasswordStrength(ByVal Password As String, ByVal CalculationWeightings As String, ByVal PreferredPasswordLength As Integer,
                                                   ByVal MinimumLowerCase As Integer, ByVal MinimumNumeric As Integer, ByVal MinimumSymbol As Integer,
                                                   ByVal MinimumUpperCase As Integer, ByVal RequiresUpperAndLowerCase As Boolean) As Integer
            ' Each weight stays at 25 unless the parsed weightings below pass every check.
            Dim _Weights() As Integer = {25, 25, 25, 25}
            Dim _Lower As Integer = 0
            Dim _Upper As Integer = 0
            Dim _Digits As Integer = 0
            Dim _Symbols As Integer = 0
            Dim _Casing As Double
            Dim _Score As Double

            ' An empty or Nothing password scores 0 before the weightings or the policy values are
            ' looked at.
            If Password Is Nothing OrElse Password = "" Then Return 0

            ' If(…, "") turns a Nothing weightings string into one empty part, which is not four
            ' parts, so the defaults stay.
            Dim _Parts() As String = If(CalculationWeightings, "").Split(";"c)
            If _Parts.Length = 4 Then
                Dim _Parsed(3) As Integer
                Dim _Valid As Boolean = True
                For i As Integer = 0 To 3
                    ' One non-numeric or negative part invalidates the whole set: "40;20;20;20" is
                    ' used, but "40;20;20;x" and "50;50;10;-10" keep 25 each.
                    If Not Integer.TryParse(_Parts(i).Trim(), _Parsed(i)) OrElse _Parsed(i) < 0 Then _Valid = False
                Next
                If _Valid AndAlso _Parsed(0) + _Parsed(1) + _Parsed(2) + _Parsed(3) = 100 Then _Weights = _Parsed
            End If

            For Each _Char As Char In Password
                ' A letter that is neither lower nor upper case counts in no class. Char.IsDigit
                ' accepts decimal digits of any script. Everything else, spaces included, counts
                ' as a symbol.
                If Char.IsLetter(_Char) Then
                    If Char.IsLower(_Char) Then _Lower += 1
                    If Char.IsUpper(_Char) Then _Upper += 1
                ElseIf Char.IsDigit(_Char) Then
                    _Digits += 1
                Else
                    _Symbols += 1
                End If
            Next

            ' When both cases are required, each case earns half of the casing share. Otherwise
            ' all letters together are measured against the summed minimums.
            If RequiresUpperAndLowerCase Then
                _Casing = (Part(_Lower, MinimumLowerCase) + Part(_Upper, MinimumUpperCase)) / 2
            Else
                _Casing = Part(_Lower + _Upper, MinimumLowerCase + MinimumUpperCase)
            End If

            ' Example with 25 each, preferred length 12, every minimum 1 and both cases required,
            ' for "Abc12!": length 6/12 = 0.5, digits 1, casing (1+1)/2 = 1 and symbols 1, so
            ' 12.5+25+25+25 = 87.5, which rounds to 88.
            _Score = _Weights(0) * Part(Password.Length, PreferredPasswordLength) +
                     _Weights(1) * Part(_Digits, MinimumNumeric) +
                     _Weights(2) * _Casing +
                     _Weights(3) * Part(_Symbols, MinimumSymbol)

            ' Midpoints round away from zero, so 12.5 gives 13 rather than 12. The result is then
            ' held within 0 to 100.
            Return System.Math.Max(0, System.Math.Min(100, CInt(System.Math.Round(_Score, System.MidpointRounding.AwayFromZero))))
        End Function

        ' How far a count meets its minimum: 0 to 1.
        Private Shared Function Part(ByVal Count As Integer, ByVal Minimum As Integer) As Double
            ' Max(1, Minimum) prevents division by zero, because a minimum of 0 or less acts as 1.
            ' For example, 3 symbols against a minimum of 4 give 0.75.
            Return System.Math.Min(1.0, Count / System.Math.Max(1, Minimum))
        End Function

    End Class

    Public Class PasswordStrengthPolicy

        ''' <summary>
        ''' The password strength policy whose ID is Values(0), with the columns the page reads.
        ''' </summary>
        Public Shared Function QueryPasswordStrengthPolicy(ByVal Values() As String) As System.Data.DataTable
            ' Only Values(0) is read. CInt throws on text that is not a number, and an unknown ID
            ' returns an empty table.
            Return Database.Query("SELECT policy_id AS ""PasswordStrengthPolicyID"", policy_name AS ""PolicyName"", calculation_weightings AS ""CalculationWeightings"", " &
                                  "minimum_lower_case_characters AS ""MinimumLowerCaseCharacters"", minimum_numeric_characters AS ""MinimumNumericCharacters"", " &
                                  "minimum_symbol_characters AS ""MinimumSymbolCharacters"", minimum_upper_case_characters AS ""MinimumUpperCaseCharacters"", " &
                                  "preferred_password_length AS ""PreferredPasswordLength"", requires_upper_and_lower_case AS ""RequiresUpperAndLowerCase"", " &
                                  "password_strength_compliance AS ""PasswordStrengthCompliance"", compliance_mandatory AS ""ComplianceMandatory"" " &
                                  "FROM password_strength_policies WHERE policy_id = @PolicyID", "PolicyID", CInt(Values(0)))
        End Function

    End Class

End Namespace
