Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    '''<summary>
    '''__BuildControl__control306 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control306() As Telerik.Web.UI.RadComboBoxItem
        ' Each call builds and returns a brand-new entry, so two calls produce two separate
        ' objects and nothing is shared between the builders in this class.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ' The page's style sheet theme is applied before any property is set, so the Text and
        ' Value assigned below override any matching skin settings instead of being overwritten by
        ' them.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Latin American"
        ' Value is stored as a string, not a number, so code that finds this entry by value must
        ' compare against "2058" exactly as written. Formatting it differently, such as "02058",
        ' would not match.
        ctrl.Value = "2058"
        ' The item is passed here only after its label and value are final, along with Nothing,
        ' two integer literals and False; the literals are passed through unchanged.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 44995, 62, False)
        ' The caller gets the fully configured item back; this method does not attach it to any
        ' list itself.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control307 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control307() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ' Skin first, then explicit properties, the same order as every builder here, so a theme
        ' cannot replace the label "Latvian (Legacy)".
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Latvian (Legacy)"
        ' "66598" differs from the other Latvian entry's "132134", so the two Latvian choices stay
        ' distinct when only the selected value is read back.
        ctrl.Value = "66598"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 45099, 65, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control308 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control308() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text is only what the user sees; entries are told apart by Value, so renaming this label
        ' does not change which entry a stored "132134" selects.
        ctrl.Text = "Latvian (Standard)"
        ctrl.Value = "132134"
        ' The call has the same shape in every builder: the new item, Nothing, two integers and
        ' False. Only the two integers differ from one builder to the next.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 45206, 68, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control309 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control309() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The builders follow the alphabetical order of their labels, with "Lisu (Basic)" just
        ' before "Lisu (Standard)". A new entry should be placed to keep that order if the list is
        ' filled in builder order.
        ctrl.Text = "Lisu (Basic)"
        ' Values are strings, so ordering them compares characters, not magnitudes. For example,
        ' "461824" sorts after "1063" because '4' comes after '1', not because it is larger.
        ctrl.Value = "461824"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 45316, 62, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control310 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control310() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Lisu (Standard)"
        ' "527360" is distinct from the Basic variant's "461824". If two entries shared a value, a
        ' selection read back by value could not tell them apart.
        ctrl.Value = "527360"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 45420, 65, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control311 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control311() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ' If this call were moved after the Text and Value assignments, a skin that sets those
        ' properties could overwrite the explicit label and value.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Lithuanian"
        ' "66599" and the Latvian "66598" are adjacent only as literals. Nothing here checks or
        ' relates the values, so each must be typed exactly.
        ctrl.Value = "66599"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 45527, 59, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control312 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control312() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ' Because the object is created fresh on each call, later changes to the returned item
        ' affect only that instance and never the other builders' items.
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' "Lithuanian IBM" and "Lithuanian Standard" share the prefix "Lithuanian", so a
        ' starts-with search on labels returns all three Lithuanian entries, including the plain
        ' one above.
        ctrl.Text = "Lithuanian IBM"
        ' The Lithuanian values are four, five and six digits long ("1063", "66599", "132135").
        ' Values have no fixed length, so parsing or validation must not assume one.
        ctrl.Value = "1063"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 45628, 62, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control313 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control313() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Lithuanian Standard"
        ' "132135" is the third distinct Lithuanian value, alongside "66599" and "1063", so each
        ' Lithuanian label maps to its own value.
        ctrl.Value = "132135"
        ' This call comes last before the return, so the item it receives already has its final
        ' Text and Value.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 45732, 69, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control314 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control314() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ' Leaving out this step would keep the same Text and Value but skip whatever the page's
        ' style sheet theme defines for combo box items.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Luxembourgish"
        ' Among these builders, a lookup by "1134" finds only this entry.
        ctrl.Value = "1134"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 45843, 61, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control315 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control315() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The label is stored verbatim with its parentheses, so matching by Text needs the whole
        ' string "Macedonia (FYROM)". A shorter search string only matches with a contains or
        ' prefix search.
        ctrl.Text = "Macedonia (FYROM)"
        ' The value "1071" here and "66607" on the Standard variant keep the two Macedonian
        ' choices apart, even though one label is a prefix of the other.
        ctrl.Value = "1071"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 45946, 65, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control316 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control316() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The spaced hyphen is part of the 28-character label, so an exact Text comparison must
        ' include " - " as written.
        ctrl.Text = "Macedonia (FYROM) - Standard"
        ctrl.Value = "66607"
        ' The item, the trailing Nothing and the False stay the same as in the other calls; only
        ' the two integer arguments change.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 46053, 77, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control317 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control317() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Malayalam"
        ' "1100" appears in no other builder here, so reading back this value selects only this
        ' entry.
        ctrl.Value = "1100"
        ' The method returns the same object it configured, with skin, label and value already in
        ' place.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 46172, 57, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control318 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control318() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This label spells "47-Key" with a capital K, while the next builder spells "48-key" in
        ' lower case. A case-sensitive text search must account for that.
        ctrl.Text = "Maltese 47-Key"
        ' The values "1082" and "66618" distinguish the two Maltese entries whatever the casing of
        ' their labels.
        ctrl.Value = "1082"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 46271, 62, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control319 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control319() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Under an ordinal, case-sensitive comparison, "Key" and "key" differ, so a search for
        ' "-Key" finds the 47-key entry but not this one.
        ctrl.Text = "Maltese 48-key"
        ' "66618" is the only five-digit Maltese value, so it cannot be confused with "1082" in a
        ' value lookup.
        ctrl.Value = "66618"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 46375, 63, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control320 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control320() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Maori"
        ' "1153" must stay unique among the entries. If another builder reused it, a value lookup
        ' could match either item.
        ctrl.Value = "1153"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 46480, 53, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control321 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control321() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Marathi"
        ' "1102" and the Mongolian Cyrillic value "1104" differ by only one character, so a value
        ' typed with a single wrong digit would select a different entry without any error.
        ctrl.Value = "1102"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 46575, 55, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control322 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control322() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' At 37 characters, this is one of the longest labels. Its parentheses and spaced hyphen
        ' belong to the text and must match exactly in any comparison by Text.
        ctrl.Text = "Mongolian (Mongolian Script - Legacy)"
        ' "2128" here and "133200" on the Standard variant give each Mongolian Script choice its
        ' own value to round-trip.
        ctrl.Value = "2128"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 46672, 85, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control323 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control323() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This label differs from the Legacy one only after "Script - ", so a prefix match on
        ' "Mongolian (Mongolian Script" returns both.
        ctrl.Text = "Mongolian (Mongolian Script - Standard)"
        ctrl.Value = "133200"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 46799, 89, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control324 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control324() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This label has no parentheses, unlike the two Mongolian Script entries, so a search for
        ' "Mongolian (" matches only those two.
        ctrl.Text = "Mongolian Cyrillic"
        ctrl.Value = "1104"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 46930, 66, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control325 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control325() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Myanmar"
        ' "68608" appears in no other builder, so selecting Myanmar always reads back this value
        ' alone.
        ctrl.Value = "68608"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 47038, 56, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control326 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control326() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' An apostrophe inside a Visual Basic string literal needs no escaping; only a double
        ' quote would have to be doubled, so "N'ko" is stored exactly as shown.
        ctrl.Text = "N'ko"
        ' "592896" is unique among these builders, so the value still identifies this entry even
        ' though the label contains punctuation.
        ctrl.Value = "592896"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 47136, 54, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control327 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control327() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Nepali"
        ' "1121" is set after the skin step, like every value here, so no theme setting can change
        ' what this entry submits.
        ctrl.Value = "1121"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 47232, 54, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control328 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control328() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The label has three words separated by single spaces. Matching by Text depends on that
        ' spacing being reproduced exactly.
        ctrl.Text = "New Tai Lue"
        ctrl.Value = "134144"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 47328, 61, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control329 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control329() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Norwegian"
        ' A starts-with filter on "Norwegian" matches this entry and the next, because "Norwegian
        ' with Sami" begins with the same word.
        ctrl.Value = "1044"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 47431, 57, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control330 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control330() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This label extends "Norwegian", but the values "1044" and "1083" are unrelated strings,
        ' so the two entries stay separate by value.
        ctrl.Text = "Norwegian with Sami"
        ctrl.Value = "1083"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 47530, 67, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control331 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control331() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Odia"
        ' The short label "Odia" sorts before "Ol Chiki" because 'd' comes before 'l'; the
        ' builders keep this ordering.
        ctrl.Value = "1096"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 47639, 52, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control332 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control332() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' "Ol Chiki" comes before "Old Italic" because, in ordinal order, the space after "Ol"
        ' sorts before the letter 'd'.
        ctrl.Text = "Ol Chiki"
        ctrl.Value = "855040"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 47733, 58, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control333 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control333() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Old Italic"
        ' "986112" is the largest value by character order among these builders, because its first
        ' character, '9', is the highest leading digit here.
        ctrl.Value = "986112"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 47833, 60, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control334 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control334() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Osmanya"
        ' "920576" differs from the Old Italic value after its first digit, so any comparison must
        ' cover the full string, not a prefix.
        ctrl.Value = "920576"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 47935, 57, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control335 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control335() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The country in parentheses is only part of the label; what the page receives on
        ' selection is "1123".
        ctrl.Text = "Pashto (Afghanistan)"
        ctrl.Value = "1123"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 48034, 68, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control336 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control336() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Persian"
        ' "1065" here and "328745" on the Standard variant keep the two Persian entries distinct
        ' even though one label is a prefix of the other.
        ctrl.Value = "1065"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 48144, 55, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control337 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control337() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Persian (Standard)"
        ' The label adds " (Standard)" to "Persian", so a starts-with search on "Persian" returns
        ' both Persian entries.
        ctrl.Value = "328745"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 48241, 68, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control338 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control338() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Phags-pa"
        ' The hyphen in "Phags-pa" is part of the label. Culture-aware string comparisons may
        ' weigh hyphens differently from ordinal ones, which can change where this entry sorts.
        ctrl.Value = "658432"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 48351, 58, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control339 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control339() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The "(214)" in parentheses is label text only. The entry's value is "66581", and code
        ' reading the selection must not take the number in the label as its value.
        ctrl.Text = "Polish (214)"
        ctrl.Value = "66581"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 48451, 61, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control340 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control340() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Polish (Programmers)"
        ' "1045" and "66581" separate the two Polish entries by value, whichever label is
        ' displayed.
        ctrl.Value = "1045"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 48554, 68, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control341 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control341() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Portuguese"
        ' "Portuguese" is a prefix of both Brazilian labels that follow, so a starts-with filter
        ' on it returns three entries.
        ctrl.Value = "2070"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 48664, 58, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control342 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control342() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Portuguese (Brazilian ABNT)"
        ' A contains-search for "ABNT" matches both this label and "ABNT2". Only an exact
        ' comparison, or the values "1046" and "66582", tells them apart.
        ctrl.Value = "1046"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 48764, 75, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control343 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control343() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Portuguese (Brazilian ABNT2)"
        ' "66582" is one character away from the Polish (214) value "66581", so a mistyped value
        ' could silently select the Polish entry instead.
        ctrl.Value = "66582"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 48881, 77, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control344 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control344() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Punjabi"
        ctrl.Value = "1094"
        ' "1094" belongs only to this builder, so a stored "1094" maps back to Punjabi alone.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49000, 55, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control345 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control345() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Romanian (Legacy)"
        ' The three Romanian entries differ only inside their parentheses, so matching by Text
        ' must include the qualifier in parentheses.
        ctrl.Value = "1048"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49097, 65, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control346 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control346() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Romanian (Programmers)"
        ' "132120" is distinct from the Legacy value "1048" and the Standard value "66584", giving
        ' each Romanian variant its own value.
        ctrl.Value = "132120"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49204, 72, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control347 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control347() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Romanian (Standard)"
        ' "66584" is the value for the last builder here. Like every other value, it is a plain
        ' string literal with no numeric parsing or range check applied.
        ctrl.Value = "66584"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49318, 68, False)
        ' As with every builder, the caller receives the finished item and decides where it goes.
        Return ctrl
    End Function

End Class
End Namespace
