Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class preferences_default_aspx
        Inherits Global.preferences_default

        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator5() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            ' The page field is assigned before any property is set, so the field and the returned
            ' object are the same instance and code using RegularExpressionValidator5 later sees
            ' every setting made here.
            RegularExpressionValidator5 = validator
            ' Applying the stylesheet skin first lets the ID, target, display mode, pattern and
            ' message set below override whatever the theme's skin gives this control type; if
            ' this call came after them, skin values could replace the explicit settings.
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator5"
            ' ControlToValidate holds the input's ID as a string, not a reference; it is resolved
            ' in the validator's naming container when validation or rendering runs, so renaming
            ' the HOTPUserCounter box without changing this string makes the validator throw
            ' instead of quietly passing.
            validator.ControlToValidate = "HOTPUserCounter"
            ' With Display set to None the validator draws no inline text next to the field; its
            ' ErrorMessage reaches the user only through ValidationSummary1, built near the end of
            ' this class.
            validator.Display = ValidatorDisplay.None
            ' The validator counts a value as valid only when one match starts at the first
            ' character and covers the whole text, so the word boundaries add nothing and the rule
            ' is digits only: "42" and "007" pass, while "-3", "4.5", "12a" and "1 2" fail. A
            ' blank box is not checked by this validator at all, which is why
            ' RequiredFieldValidator3 watches the same field.
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the HOTP Counter field"
            ' The validator is handed to the page's trace data with the values shown; every
            ' validator and summary call in this class ends with False and every literal call ends
            ' with True.
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 120065, 275, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control667() As LiteralControl
            ' Whitespace that sits between two validator tags in the page markup; it is rendered
            ' exactly as written, so removing it changes only the spacing of the HTML output.
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120340, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Applies the same digits-only rule as RegularExpressionValidator5 to HOTPOTPDigits; only
        ''' the message differs, so the alert tells the user which field was rejected.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator6() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator6 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator6"
            validator.ControlToValidate = "HOTPOTPDigits"
            validator.Display = ValidatorDisplay.None
            ' The pattern sets no size limit, so 0 and an eleven-digit value such as 99999999999
            ' both pass this check; any numeric range has to be enforced where the value is read.
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the HOTP Number of Digits setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 120350, 284, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control668() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120634, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Digits-only check for NavTreeNodeLimit, built in the same order as the HOTP validators:
        ''' field assignment, skin, then properties.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator7() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator7 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator7"
            validator.ControlToValidate = "NavTreeNodeLimit"
            validator.Display = ValidatorDisplay.None
            ' An empty NavTreeNodeLimit passes here, because a regular expression validator skips
            ' blank input and this class builds no required-field validator for this box.
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the limiting of Nodes to display in the Password Lists Navigation tree"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 120644, 324, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control669() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120968, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Digits-only check for HostsNavTreeNodeLimit; its message names the hosts tree, and the
        ''' otherwise identical message of RegularExpressionValidator7 names the password-list tree.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator8() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator8 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator8"
            validator.ControlToValidate = "HostsNavTreeNodeLimit"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the limiting of Nodes to display in the Hosts Navigation tree"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 120978, 320, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control670() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 121298, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Presence check for TOTPClockDrift: the value fails when, after trimming, it equals
        ''' InitialValue, which is left at its empty default here, so an empty box or one holding
        ''' only spaces is rejected.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator1 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator1"
            ' Only presence is enforced for this field in this class; the validator accepts any
            ' non-blank text, such as "abc", because no pattern is attached here.
            validator.ControlToValidate = "TOTPClockDrift"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "TOTP Clock Drift is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 121308, 203, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control671() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 121511, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Presence check for TOTPTimeStep, built the same way as RequiredFieldValidator1 and with
        ''' the same trimming rule.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator2 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator2"
            validator.ControlToValidate = "TOTPTimeStep"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "TOTP Time Step is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 121521, 199, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control672() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 121720, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' HOTPUserCounter is watched by two validators: an empty box fails only this one, and
        ''' "abc" fails only RegularExpressionValidator5. So for any single value at most one of the
        ''' two messages appears in the alert.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator3() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator3 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator3"
            validator.ControlToValidate = "HOTPUserCounter"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "HOTP Counter is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 121730, 200, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control673() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 121930, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Pairs with RegularExpressionValidator6 on HOTPOTPDigits: blank input fails here, and
        ''' non-digit input fails there.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator4() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator4 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator4"
            validator.ControlToValidate = "HOTPOTPDigits"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "HOTP Number of Digits is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 121940, 207, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control674() As LiteralControl
            ' This literal holds two line breaks where the others hold one, separating the
            ' validators above from the group for the Yubi fields that follows.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122147, 12, True})
            Return literal
        End Function

        ''' <summary>
        ''' First of the Yubi field validators; YubiTOTPTimeStep gets the same digits-only rule, and
        ''' RequiredFieldValidator5 covers the blank case for it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator9() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator9 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator9"
            validator.ControlToValidate = "YubiTOTPTimeStep"
            validator.Display = ValidatorDisplay.None
            ' Same full-match behaviour as above: "30" passes, while "30s" or "+30" fail.
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the TOTP Time Step setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 122159, 280, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control675() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122439, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Digits-only check for YubiHOTPUserCounter; its blank case is caught by
        ''' RequiredFieldValidator7.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator10() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator10 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator10"
            validator.ControlToValidate = "YubiHOTPUserCounter"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "\b\d+\b"
            ' This message is word for word the one used by RegularExpressionValidator5 for
            ' HOTPUserCounter, so if both fail, the alert shows two identical lines.
            validator.ErrorMessage = "Please enter a positive integer value for the HOTP Counter field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 122449, 280, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control676() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122729, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Digits-only check for YubiTOTPClockDrift, paired with RequiredFieldValidator6; under
        ''' this rule a sign character makes the value fail, so "-2" is rejected.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator11() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator11 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator11"
            validator.ControlToValidate = "YubiTOTPClockDrift"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the Token Clock Drift setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 122739, 286, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control677() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123025, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Digits-only check for YubiHOTPOTPDigits, paired with RequiredFieldValidator8 for the
        ''' blank case.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator12() As RegularExpressionValidator
            Dim validator As New RegularExpressionValidator()
            RegularExpressionValidator12 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator12"
            validator.ControlToValidate = "YubiHOTPOTPDigits"
            validator.Display = ValidatorDisplay.None
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the HOTP Number of Digits setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 123035, 289, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control678() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123324, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Presence check for YubiTOTPTimeStep, paired with RegularExpressionValidator9; together
        ''' they accept only non-blank digit strings.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator5() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator5 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator5"
            validator.ControlToValidate = "YubiTOTPTimeStep"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "TOTP Time Step is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 123334, 203, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control679() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123537, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Presence check for YubiTOTPClockDrift, paired with RegularExpressionValidator11; with
        ''' both in place, an empty box gives this message and a non-numeric one gives the other.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator6() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator6 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator6"
            validator.ControlToValidate = "YubiTOTPClockDrift"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "Token Click Drift is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 123547, 208, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control680() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123755, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Presence check for YubiHOTPUserCounter, paired with RegularExpressionValidator10.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator7() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator7 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator7"
            validator.ControlToValidate = "YubiHOTPUserCounter"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "HOTP Counter is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 123765, 204, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control681() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123969, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Presence check for YubiHOTPOTPDigits, paired with RegularExpressionValidator12; it is
        ''' the last validator before the summary is built.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator8() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator8 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator8"
            validator.ControlToValidate = "YubiHOTPOTPDigits"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "HOTP Number of Digits is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 123979, 211, False})
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control682() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 124190, 12, True})
            Return literal
        End Function

        ''' <summary>
        ''' ValidationSummary1 collects the ErrorMessage of every failing validator in its
        ''' validation group; none of the validators in this class set ValidationGroup, so they all
        ''' share the default group with this summary and all report through it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim summary As New ValidationSummary()
            ValidationSummary1 = summary
            summary.ApplyStyleSheetSkin(Me)
            summary.ID = "ValidationSummary1"
            summary.Height = New Unit(67.0R, UnitType.Pixel)
            ' ShowMessageBox with ShowSummary off means failures appear only as a browser alert
            ' listing the messages, and that alert depends on client-side validation script
            ' running in the browser.
            summary.ShowMessageBox = True
            ' With the inline list turned off, the Display None settings on the validators leave
            ' no failure text in the rendered page itself.
            summary.ShowSummary = False
            Me.__PageInspector_SetTraceData(New Object() {summary, Nothing, 124202, 120, False})
            Return summary
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control683() As LiteralControl
            ' Besides whitespace, this literal emits a closing div tag after the summary, so it
            ' ends an element opened earlier in the markup; it has to stay paired with that
            ' opening tag or the surrounding HTML loses its nesting.
            Dim literal As New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 124322, 26, True})
            Return literal
        End Function
    End Class
End Namespace
