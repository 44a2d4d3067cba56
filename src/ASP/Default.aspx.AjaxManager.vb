Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    ''' <summary>
    ''' Wires partial-page updates for the preferences page and builds the markup that opens it.
    ''' Small factories each return one AjaxUpdatedControl that names a target by ID. A filler adds
    ''' five of them to an AjaxSetting's UpdatedControls, and a setting factory pairs that list with
    ''' the ID of the control whose postback triggers it. __BuildControl__control10 then adds
    ''' thirteen settings, in order, to the RadAjaxManager created by __BuildControlRadAjaxManager1.
    ''' The remaining builders return the literal HTML, title icon and account-policy notice that
    ''' begin the page. Every call creates new objects; the only shared state is the page fields set
    ''' by the manager, image and notice builders.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "SecretKey"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    ''' <summary>
    ''' Second target of the ClearGoogleKeyButton setting. ControlID is plain text that the AJAX
    ''' manager resolves against control IDs on the page, so it must match the ID of
    ''' EmailGoogleKeyButton exactly. Renaming that control without changing this string breaks the
    ''' link between trigger and target.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "EmailGoogleKeyButton"
        ' Inline asks for the wrapper placed around this target during a partial update to be an
        ' inline span rather than a block div, so wrapping a button does not push it onto its own
        ' line. Every target built in this file uses Inline.
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    ''' <summary>
    ''' Third target of the same setting, so one click on ClearGoogleKeyButton also re-renders
    ''' GenerateGoogleKeyButton, whose output can then change in the same response as the key box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "GenerateGoogleKeyButton"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    ''' <summary>
    ''' The triggering button lists itself as a target, so the ClearGoogleKeyButton that raised the
    ''' request is re-rendered too. Each button-triggered setting in this file follows this pattern.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "ClearGoogleKeyButton"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    ''' <summary>
    ''' Last target of the ClearGoogleKeyButton setting. The QR barcode RadBarcode1, built with the
    ''' authentication options tab, is refreshed together with SecretKey, so the picture and the key
    ''' text come back in one response.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "RadBarcode1"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    ''' <summary>
    ''' Fills the UpdatedControls collection handed in by __BuildControl__control46 with five
    ''' targets, in the order SecretKey, EmailGoogleKeyButton, GenerateGoogleKeyButton,
    ''' ClearGoogleKeyButton, RadBarcode1. It works on the caller's collection in place and returns
    ''' nothing, so it must receive the setting's own collection rather than a fresh one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control47(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control48()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control49()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control50()
        __ctrl.Add(updatedControl3)
        Dim updatedControl4 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control51()
        __ctrl.Add(updatedControl4)
        Dim updatedControl5 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control52()
        __ctrl.Add(updatedControl5)
    End Sub

    ''' <summary>
    ''' Pairs the initiator ID ClearGoogleKeyButton with the targets added by
    ''' __BuildControl__control47. AjaxControlID names the control whose postback is turned into an
    ''' AJAX request. The targets go into setting.UpdatedControls in place because that collection
    ''' belongs to the setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "ClearGoogleKeyButton"
        ' The target list is filled before the setting is returned, so __BuildControl__control10
        ' always adds a complete setting to the manager.
        Me.__BuildControl__control47(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Same SecretKey ID as __BuildControl__control48 but a separate object. Each setting receives
    ''' its own AjaxUpdatedControl instances, so the ShowButton and ClearGoogleKeyButton settings
    ''' never share one target entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "SecretKey"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "RadBarcode1"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    ''' <summary>
    ''' ClearButton is refreshed when ShowButton is pressed, together with the other two buttons
    ''' beside the key box, so all three can render differently after the response.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "ClearButton"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    ''' <summary>
    ''' ShowButton appears among its own targets, matching the self-refresh pattern of the other
    ''' button settings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "ShowButton"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "GenerateButton"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    ''' <summary>
    ''' Fills the ShowButton setting's targets: SecretKey and RadBarcode1 first, then ClearButton,
    ''' ShowButton and GenerateButton. These are the key box, barcode and buttons that
    ''' __BuildControlGoogleOTPVisible places in one div, so a Show click re-renders every control
    ''' of that div except its label and literals.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control54(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control55()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control56()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control57()
        __ctrl.Add(updatedControl3)
        Dim updatedControl4 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control58()
        __ctrl.Add(updatedControl4)
        Dim updatedControl5 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control59()
        __ctrl.Add(updatedControl5)
    End Sub

    ''' <summary>
    ''' Initiator ShowButton; its refresh list comes from __BuildControl__control54.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "ShowButton"
        Me.__BuildControl__control54(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' First of five OTP targets. The ShowOTPSecretButton, GenerateOTPSecretButton and
    ''' ClearOTPSecretButton settings each rebuild this same list of five IDs. Whichever of the
    ''' three buttons is pressed, all three buttons plus OTPSecretKey and OTPBarcode are
    ''' re-rendered.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "ShowOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "ClearOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "GenerateOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ' OTPSecretKey is refreshed alongside OTPBarcode, so the key text and the barcode image in
        ' a response come from the same request.
        updatedControl.ControlID = "OTPSecretKey"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "OTPBarcode"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    ''' <summary>
    ''' Fills the ShowOTPSecretButton setting's targets with the three OTP buttons, then
    ''' OTPSecretKey and OTPBarcode. __BuildControl__control68 and __BuildControl__control75 add the
    ''' same five IDs in the same order for the Generate and Clear buttons.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control61(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control62()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control63()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control64()
        __ctrl.Add(updatedControl3)
        Dim updatedControl4 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control65()
        __ctrl.Add(updatedControl4)
        Dim updatedControl5 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control66()
        __ctrl.Add(updatedControl5)
    End Sub

    ''' <summary>
    ''' Initiator ShowOTPSecretButton. Its list is identical to the Generate and Clear settings'
    ''' lists. Editing one list without the other two would make the three buttons refresh different
    ''' parts of the section.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "ShowOTPSecretButton"
        Me.__BuildControl__control61(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Builders 69 to 73 repeat the IDs of builders 62 to 66 as new objects for the
    ''' GenerateOTPSecretButton setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "ShowOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "ClearOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "GenerateOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "OTPSecretKey"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "OTPBarcode"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    ''' <summary>
    ''' Fills the GenerateOTPSecretButton setting's targets; the IDs and their order match
    ''' __BuildControl__control61.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control68(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control69()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control70()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control71()
        __ctrl.Add(updatedControl3)
        Dim updatedControl4 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control72()
        __ctrl.Add(updatedControl4)
        Dim updatedControl5 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control73()
        __ctrl.Add(updatedControl5)
    End Sub

    ''' <summary>
    ''' Initiator GenerateOTPSecretButton, paired with the five targets from
    ''' __BuildControl__control68.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenerateOTPSecretButton"
        Me.__BuildControl__control68(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Builders 76 to 80 supply the third copy of the OTP target IDs, this time for
    ''' ClearOTPSecretButton.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "ShowOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "ClearOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "GenerateOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "OTPSecretKey"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "OTPBarcode"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    ''' <summary>
    ''' Fills the ClearOTPSecretButton setting's targets with the same five IDs, in the same order,
    ''' as the Show and Generate settings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control75(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control76()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control77()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control78()
        __ctrl.Add(updatedControl3)
        Dim updatedControl4 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control79()
        __ctrl.Add(updatedControl4)
        Dim updatedControl5 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control80()
        __ctrl.Add(updatedControl5)
    End Sub

    ''' <summary>
    ''' Initiator ClearOTPSecretButton, the last of the three settings that share one target list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "ClearOTPSecretButton"
        Me.__BuildControl__control75(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' OTPType is both the initiator and the first target of the next setting, so the selector
    ''' itself is re-rendered after it triggers a request.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "OTPType"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    ''' <summary>
    ''' TOTPTimeStep and TOTPClockDrift, then HOTPUserCounter and HOTPOTPDigits, are the four fields
    ''' refreshed when OTPType posts back, so fields with both prefixes come back in one response.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "TOTPTimeStep"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "TOTPClockDrift"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "HOTPUserCounter"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "HOTPOTPDigits"
        updatedControl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    ''' <summary>
    ''' Fills the OTPType setting's targets in the order OTPType, TOTPTimeStep, TOTPClockDrift,
    ''' HOTPUserCounter, HOTPOTPDigits.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control82(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control83()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control84()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control85()
        __ctrl.Add(updatedControl3)
        Dim updatedControl4 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control86()
        __ctrl.Add(updatedControl4)
        Dim updatedControl5 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control87()
        __ctrl.Add(updatedControl5)
    End Sub

    ''' <summary>
    ''' Unlike the other settings here, this initiator is not a button. The setting only turns a
    ''' postback that OTPType already raises into an AJAX request; it does not itself make OTPType
    ''' post back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "OTPType"
        Me.__BuildControl__control82(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Adds the thirteen settings to the manager's AjaxSettings in a fixed order. The first seven
    ''' come from builders 11, 14, 17, 20, 24, 31 and 39, and the last six are built in this file.
    ''' In this file the numbers advance by seven per setting: the setting takes one number, its
    ''' filler the next, and its five targets five more, so 46, 47, 48 to 52, then 53.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting1 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control11()
        __ctrl.Add(setting1)
        Dim setting2 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control14()
        __ctrl.Add(setting2)
        Dim setting3 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control17()
        __ctrl.Add(setting3)
        Dim setting4 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control20()
        __ctrl.Add(setting4)
        Dim setting5 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control24()
        __ctrl.Add(setting5)
        Dim setting6 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control31()
        __ctrl.Add(setting6)
        Dim setting7 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control39()
        __ctrl.Add(setting7)
        ' Two settings may name the same target. SecretKey and RadBarcode1 are targets of both
        ' setting 8 and setting 9, and the five OTP IDs are shared by settings 10 to 12.
        Dim setting8 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control46()
        __ctrl.Add(setting8)
        Dim setting9 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control53()
        __ctrl.Add(setting9)
        Dim setting10 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control60()
        __ctrl.Add(setting10)
        Dim setting11 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control67()
        __ctrl.Add(setting11)
        Dim setting12 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control74()
        __ctrl.Add(setting12)
        Dim setting13 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control81()
        __ctrl.Add(setting13)
    End Sub

    ''' <summary>
    ''' Creates the page's RadAjaxManager, stores it in RadAjaxManager1, loads its settings and
    ''' returns it for the caller to place in the page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim manager As New Global.Telerik.Web.UI.RadAjaxManager()
        ' The field is set before any property, so page code reading RadAjaxManager1 refers to
        ' this same instance.
        Me.RadAjaxManager1 = manager
        ' The stylesheet skin is applied first, so the ID, attribute and settings assigned
        ' afterwards take precedence over any skin value.
        manager.ApplyStyleSheetSkin(Me)
        manager.ID = "RadAjaxManager1"
        ' AsyncPostBackTimeout is passed as the string "3600" through IAttributeAccessor instead
        ' of a typed property. The value is plain text and gets no type check when the page is
        ' built.
        CType(manager, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        ' Settings are added after the ID is assigned. The manager's AjaxSettings collection is
        ' filled in place with the thirteen entries from __BuildControl__control10.
        Me.__BuildControl__control10(manager.AjaxSettings)
        Me.__PageInspector_SetTraceData(New Object() {manager, Nothing, 4292, 7814, False})
        Return manager
    End Function

    ''' <summary>
    ''' Opens the outerPageContainer div without closing it. The page's HTML is split across many
    ''' literals, and a tag opened in one is closed by a later one, so the literals must keep their
    ''' relative order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">    " & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 12106, 80, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens innerPageContainer, paddingContainer and a title div, leaving the title div open so
    ''' Image1 and the text from __BuildControl__control90 render inside it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "                <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "                <div class=""title"">" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 12286, 226, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the title icon and stores it in Image1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        Me.Image1 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image1"
        ' The leading tilde is resolved against the application root when the URL is rendered, so
        ' the path works from any folder depth.
        image.ImageUrl = "~/images/black-preferences-16.png"
        ' Baseline alignment sits the icon on the text baseline of the title line, unlike the
        ' AbsBottom used by the notice icon Image2.
        image.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 12512, 107, False})
        Return image
    End Function

    ''' <summary>
    ''' Closes the title div opened by __BuildControl__control89, then adds a 150-pixel line div,
    ''' the introductory sentence and line breaks.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;Preferences</div>" & vbCrLf & "                <div class=""line"" style=""width: 150px;"">" & vbCrLf & "                </div>" & vbCrLf & "                <br />" & vbCrLf & "                To modify your preferences for Passwordstate, please make changes in the relevant tabs below, then click on the 'Save' button." & vbCrLf & "                <br /><br />" & vbCrLf & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 12619, 323, True})
        Return literal
    End Function

    ''' <summary>
    ''' Whitespace placed first inside the policy notice, before the red icon.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 13006, 22, True})
        Return literal
    End Function

    ''' <summary>
    ''' Red info icon at the start of the policy notice. It is stored in Image2 and added to
    ''' UserAccountPolicyLabel by __BuildControlUserAccountPolicyLabel.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        Me.Image2 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image2"
        image.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom lines up the bottom of the icon with the bottom of the line, so the icon sits
        ' level with the notice text.
        image.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 13028, 99, False})
        Return image
    End Function

    ''' <summary>
    ''' Notice text that follows the icon and explains that disabled options carry a red flag.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                    &nbsp;Please note your Security Administrators of Passwordstate have set various preferences for you via a User Account Policy, which cannot be changed. These disabled <br />options will have a Red flag displayed next to them." & vbCrLf & "                    <br /><br />" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 13127, 300, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the account-policy notice as a div stored in UserAccountPolicyLabel, filled with
    ''' whitespace, the Image2 icon and the notice text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserAccountPolicyLabel() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim container As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.UserAccountPolicyLabel = container
        container.ID = "UserAccountPolicyLabel"
        ' With Visible False the server renders neither the div nor its children, so the notice is
        ' absent from the HTML unless Visible is set True before rendering.
        container.Visible = False
        Dim leadingLiteral As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control91()
        Dim flagImage As Global.System.Web.UI.WebControls.Image
        Dim noticeLiteral As Global.System.Web.UI.LiteralControl
        ' Children are added through IParserAccessor.AddParsedSubObject, the same entry point used
        ' for parsed markup. The add order is the render order, so the icon appears between the
        ' two literals.
        Dim parser As Global.System.Web.UI.IParserAccessor = container
        parser.AddParsedSubObject(leadingLiteral)
        flagImage = Me.__BuildControlImage2()
        parser.AddParsedSubObject(flagImage)
        noticeLiteral = Me.__BuildControl__control92()
        parser.AddParsedSubObject(noticeLiteral)
        Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 12942, 491, False})
        Return container
    End Function

    ''' <summary>
    ''' Whitespace literal returned for its caller to place between page elements.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 13433, 21, True})
        Return literal
    End Function
End Class
End Namespace
