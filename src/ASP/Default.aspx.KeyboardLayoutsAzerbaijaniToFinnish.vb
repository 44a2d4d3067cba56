' Builds the individual entries of a keyboard-layout drop-down on the preferences page, one
' Telerik RadComboBoxItem per function. Every function follows the same four steps: create an
' item, apply the page's stylesheet skin, set the display text and a numeric code held as a
' string, then report the item to the page inspector before returning it. No state is shared
' between the functions, and each call produces a new item. The caller decides which list receives
' the item and in what order. The functions are numbered in case-insensitive alphabetical order of
' their display text.
Imports System.Diagnostics
Imports Microsoft.Win32
Imports System.Security.Permissions
Imports System.Net.Dns
Imports Microsoft.VisualBasic
Imports System.Web.HttpContext

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    ''' <summary>
    ''' The attribute is the standard debugger hint, so stepping through page construction skips
    ''' this body and it stays hidden under Just My Code. Every builder below carries the same
    ''' attribute and the same shape, so one described here stands for all of them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As Telerik.Web.UI.RadComboBoxItem
        ' A fresh item is created on every call, so repeated page builds never share or mutate one
        ' instance across requests or lists.
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ' In ASP.NET, stylesheet-theme values are meant to be applied before the control's own
        ' properties are set. Calling this first lets the Text and Value assignments below
        ' override anything the skin sets. Moving it after them could let the skin overwrite them.
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text is what the user sees in the list. It also fixes this item's place in the
        ' alphabetical sequence, so renaming an entry may require moving it.
        ctrl.Text = "Azerbaijani Cyrillic"
        ' Value is kept as a string even though it is numeric. Code reading the selection must
        ' parse it, and a comparison of raw Value strings is textual, not numeric.
        ctrl.Value = "2092"
        ' Each call passes the item, Nothing, two integer literals and False. Only the two
        ' integers change from item to item, and they rise steadily through the file. They are
        ' literals, so editing Text or Value here does not update them.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36033, 68, False})
        ' The item is returned unattached; adding it to a combo box's Items is left to the caller.
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Azerbaijani Latin"
        ctrl.Value = "1068"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36143, 65, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bangla (Bangladesh)"
        ctrl.Value = "1093"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36250, 67, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' "Bangla (India - Legacy)" sorts before "Bangla (India)" because the space after "India"
    ''' comes before the closing parenthesis. That is why control224 precedes control225.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bangla (India - Legacy)"
        ctrl.Value = "66629"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36359, 72, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bangla (India)"
        ' At six digits, this value is among the larger codes here. Code that parses Values should
        ' use a 32-bit integer, because a 16-bit type would overflow.
        ctrl.Value = "132165"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36473, 64, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bashkir"
        ctrl.Value = "1133"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36579, 55, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Belarusian"
        ctrl.Value = "1059"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36676, 58, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control228() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Belgian (Comma)"
        ctrl.Value = "67596"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36776, 64, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' "Belgian (Period)" sorts before "Belgian French" because "(" orders before "F". The
    ''' parenthesised variants therefore come first.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Belgian (Period)"
        ctrl.Value = "2067"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36882, 64, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control230() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Belgian French"
        ctrl.Value = "2060"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36988, 62, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control231() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bosnian (Cyrillic)"
        ctrl.Value = "8218"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37092, 66, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control232() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Buginese"
        ' "723968" is the largest Value in this file. It still fits comfortably in a 32-bit
        ' integer, which bounds the range any parser of these Values must accept.
        ctrl.Value = "723968"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37200, 58, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control233() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bulgarian"
        ctrl.Value = "197634"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37300, 59, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control234() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bulgarian (Latin)"
        ctrl.Value = "66562"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37401, 66, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The Bulgarian variants run Latin, phonetic layout, phonetic traditional, Typewriter. That
    ''' order holds only when case is ignored; an ordinal sort would put "Typewriter" before
    ''' "phonetic". New entries should follow the same case-insensitive rule.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control235() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bulgarian (phonetic layout)"
        ctrl.Value = "132098"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37509, 77, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bulgarian (phonetic traditional)"
        ctrl.Value = "263170"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37628, 82, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' This plain "Typewriter" entry has the four-digit Value "1026", while its sibling
        ' variants carry five- and six-digit codes. Values cannot be assumed to share a length.
        ctrl.Text = "Bulgarian (Typewriter)"
        ctrl.Value = "1026"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37752, 70, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control238() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Canadian French"
        ctrl.Value = "4105"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37864, 63, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' "Canadian French (Legacy)" follows "Canadian French" because the shorter text is a
        ' prefix of the longer one and so sorts first.
        ctrl.Text = "Canadian French (Legacy)"
        ctrl.Value = "3084"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37969, 72, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Canadian Multilingual Standard"
        ctrl.Value = "69641"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38083, 79, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Central Atlas Tamazight"
        ctrl.Value = "2143"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38204, 71, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Central Kurdish"
        ctrl.Value = "1065"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38317, 63, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control243() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Cherokee Nation"
        ctrl.Value = "1116"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38422, 63, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Cherokee Nation Phonetic"
        ctrl.Value = "66652"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38527, 73, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' "Chinese (Simplified Singapore)" precedes "Chinese (Simplified)" because the space after
        ' "Simplified" sorts before ")". This text spells "keyboard" in lower case, unlike the
        ' neighbouring "US Keyboard" items, so a case-sensitive match on Text would treat the two
        ' spellings as different.
        ctrl.Text = "Chinese (Simplified Singapore) - US keyboard"
        ctrl.Value = "4100"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38642, 92, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Chinese (Simplified) - US Keyboard"
        ctrl.Value = "2052"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38776, 82, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control247() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Chinese (Traditional Hong Kong S.A.R.)"
        ctrl.Value = "3076"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38900, 86, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' Unlike the other Chinese entries, this Text has no hyphen before "US Keyboard". Any code
        ' that splits Text on " - " will not separate it the same way.
        ctrl.Text = "Chinese (Traditional Macao S.A.R.) US Keyboard"
        ctrl.Value = "5124"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39028, 94, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control249() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Chinese (Traditional) - US Keyboard"
        ctrl.Value = "1028"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39164, 83, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Croatian"
        ctrl.Value = "1050"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39289, 56, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Czech"
        ctrl.Value = "1029"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39387, 53, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' The Czech entries run "Czech", "Czech (QWERTY)", "Czech Programmers". The bare name
        ' comes first as a prefix, and "(" sorts before "P".
        ctrl.Text = "Czech (QWERTY)"
        ctrl.Value = "66565"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39482, 63, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Czech Programmers"
        ctrl.Value = "132101"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39587, 67, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Danish"
        ctrl.Value = "1030"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39696, 54, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' "Devanagari-INSCRIPT" is joined by a hyphen without spaces. Its position before "Divehi"
        ' rests on "De" sorting before "Di".
        ctrl.Text = "Devanagari-INSCRIPT"
        ctrl.Value = "1081"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39792, 67, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Divehi Phonetic"
        ctrl.Value = "1125"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39901, 63, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' "Divehi Typewriter" has a five-digit Value while "Divehi Phonetic" has a four-digit one.
        ' Related layouts do not share a Value prefix or length, so grouping by Value text would
        ' split them.
        ctrl.Text = "Divehi Typewriter"
        ctrl.Value = "66661"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40006, 66, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Dutch"
        ctrl.Value = "1043"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40114, 53, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Dzongkha"
        ctrl.Value = "3153"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40209, 56, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Estonian"
        ctrl.Value = "1061"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40307, 56, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Faeroese"
        ctrl.Value = "1080"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40405, 56, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Finnish is the last entry built in this file. Within the file, no two items share a Value,
    ''' so looking up a Value here finds at most one item. Any entry that sorts after "Finnish" goes
    ''' after this function, and its Value should stay distinct from the ones above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control262() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Finnish"
        ctrl.Value = "1035"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40503, 55, False})
        Return ctrl
    End Function

End Class
End Namespace
