Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    ''' <summary>
    ''' The DebuggerNonUserCode attribute marks this method as non-user code, so with Just My Code
    ''' enabled the debugger steps over it. Every builder below carries the same attribute for the
    ''' same reason.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control390() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Builds one combo-box entry from fixed values and uses no shared state. It creates the
        ' item, applies the page skin, sets the label and value, records trace data, and returns
        ' the item.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ' The page's stylesheet skin is applied before Text and Value are assigned, so these
        ' explicit assignments override anything the skin sets. Moving this call below them would
        ' let skin values win instead.
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text is the label the user sees in the list. Value is a separate string that travels
        ' with the item when it is selected, so changing one leaves the other untouched.
        ctrl.Text = "Turkish F"
        ' Value is held as a string, not a number, so any code that compares it numerically must
        ' parse it first.
        ctrl.Value = "66591"

        ' Hands this item and a fixed positional array to the page's trace hook. The item sits
        ' first, and the remaining slots are passed exactly as they stand.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53820, 58, False})
        ' Each call builds and returns a new instance, so separate calls never share an item
        ' object.
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control391() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ' The skin is applied first here as well, so the label and value below take precedence
        ' over skin settings.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Turkish Q"
        ' Turkish F and Turkish Q keep distinct Value strings. Code reading the selection can
        ' therefore tell them apart even though their labels share a prefix.
        ctrl.Value = "1055"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53920, 57, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control392() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' Same build order as the builders above: create, skin, set Text and Value, trace, return.
        ctrl.Text = "Turkmen"
        ctrl.Value = "1090"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54019, 55, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control393() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Ukrainian"
        ' The label and value are literal constants, so renaming the label never alters what is
        ' stored on selection.
        ctrl.Value = "1058"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54116, 57, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control394() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' The parenthesised qualifier is part of the displayed label and is shown verbatim. Its
        ' Value differs from the plain Ukrainian entry.
        ctrl.Text = "Ukrainian (Enhanced)"
        ctrl.Value = "132130"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54215, 70, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control395() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "United Kingdom"
        ' United Kingdom and United Kingdom Extended below are separate items with different Value
        ' strings.
        ctrl.Value = "2057"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54327, 62, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control396() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' The label differs from United Kingdom only by its trailing word, so a search on label
        ' prefix matches both items.
        ctrl.Text = "United Kingdom Extended"
        ctrl.Value = "1106"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54431, 71, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control397() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' This label puts spaces around the hyphen, while the left-hand and right-hand Dvorak
        ' labels below do not. Any exact text match must account for that difference.
        ctrl.Text = "United States - Dvorak"
        ctrl.Value = "66569"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54544, 71, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control398() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' This label is the exact string that must be used to match this entry by its displayed
        ' text.
        ctrl.Text = "United States - English"
        ctrl.Value = "1033"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54657, 71, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control399() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' The Value is a plain decimal string, with no sign or separators, like every Value in
        ' these builders.
        ctrl.Text = "United States - International"
        ctrl.Value = "132105"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54770, 79, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control400() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' Written with no spaces around the hyphen, unlike United States - Dvorak, so sorting or
        ' matching by label treats them as unrelated strings.
        ctrl.Text = "United States-Dvorak for left hand"
        ctrl.Value = "197641"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54891, 84, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control401() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' The right-hand variant keeps its own Value string, distinct from the left-hand entry
        ' above.
        ctrl.Text = "United States-Dvorak for right hand"
        ctrl.Value = "263177"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55017, 85, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control402() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' This is the shortest label in the group. Text is stored as given, with no trimming or
        ' padding added.
        ctrl.Text = "Urdu"
        ctrl.Value = "1056"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55144, 52, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control403() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Uyghur"
        ' This Value and label are repeated exactly by the next builder.
        ctrl.Value = "66688"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55238, 55, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control404() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value are identical to the previous builder's, so items built by the two
        ' methods cannot be told apart by label or by value.
        ctrl.Text = "Uyghur"
        ctrl.Value = "66688"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55335, 55, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control405() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' The Legacy variant carries a different Value from the two plain Uyghur items, so it
        ' stays distinguishable from them on selection.
        ctrl.Text = "Uyghur (Legacy)"
        ctrl.Value = "1152"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55432, 63, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control406() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' The label names both the language and its script. Only this one string is shown to the
        ' user.
        ctrl.Text = "Uzbek Cyrillic"
        ctrl.Value = "2115"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55537, 62, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control407() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' As in every builder, the skin is applied before these lines, so these values are final
        ' for the returned item.
        ctrl.Text = "Vietnamese"
        ctrl.Value = "1066"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55641, 58, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control408() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' The label and value are set only here. Nothing else in this method reads or changes them
        ' before the item is returned.
        ctrl.Text = "Wolof"
        ctrl.Value = "1160"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55741, 53, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control409() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Yakut"
        ' The trace call below receives the item after both properties are set, so it sees the
        ' completed entry.
        ctrl.Value = "1157"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55836, 53, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control410() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Yoruba"
        ' This is the last builder in the group. It follows the same create, skin, set, trace,
        ' return sequence as all the others.
        ctrl.Value = "1130"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55931, 54, False})
        Return ctrl
    End Function

End Class
End Namespace
