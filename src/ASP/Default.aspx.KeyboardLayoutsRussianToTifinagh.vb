Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    '''<summary>
    '''__BuildControl__control348 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control348() As Telerik.Web.UI.RadComboBoxItem
        ' Builds one new, unattached RadComboBoxItem on each call and returns it. Nothing is
        ' cached, so two calls give two separate items. Putting the item into a combo box's item
        ' list is left to whoever calls this function.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ' The page's style sheet skin is applied before Text and Value are set, so the explicit
        ' assignments below overwrite anything the skin supplies for those properties. Moving this
        ' call after them would let the skin's values win instead.
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Russian"
        ' Value is a String property, so the code is stored as the text "1049", not as a number.
        ' Anything that reads the selected value gets that string and needs its own conversion for
        ' numeric use.
        ctrl.Value = "1049"
        ' Passes the finished item, Nothing, two integer literals and False to
        ' Me.__PageInspector_SetTraceData. The first integer is different in every builder in this
        ' file, rising from 49428 here to 53713 in the last one.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49428, 55, False)
        ' The item is returned only after the trace call, so the caller receives it with the skin,
        ' Text and Value already in place.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control349 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control349() As Telerik.Web.UI.RadComboBoxItem
        ' Follows the same fixed order as the Russian builder: create, apply the skin, set Text
        ' and Value, pass the item to the trace helper, return. Here the item is "Russian
        ' (Typewriter)" with Value "66585".
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Russian (Typewriter)"
        ' No other builder in this file uses "66585", so a selected value of "66585" maps back to
        ' this item alone.
        ctrl.Value = "66585"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49525, 69, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control350 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control350() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Russian - Mnemonic". In ordinal character order '(' sorts before '-', so this
        ' Text follows "Russian (Typewriter)". That keeps the Text values in this file in
        ' ascending order by builder number.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Russian - Mnemonic"
        ' "132121" is a six-digit string while the plain Russian item uses the four-digit "1049".
        ' Values in this file are not all the same length, so nothing here can rely on a fixed
        ' width.
        ctrl.Value = "132121"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49636, 68, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control351 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control351() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Sakha" item with Value "1157". As in every builder here, the skin is applied
        ' first and only Text and Value are set explicitly. Every other property is left as the
        ' skin or the item's own defaults make it.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Sakha"
        ctrl.Value = "1157"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49746, 53, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control352 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control352() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Sami Extended Finland-Sweden". The hyphen is part of the display text, and the
        ' item is identified by its Value string "133179", not by its Text.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Sami Extended Finland-Sweden"
        ctrl.Value = "133179"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49841, 78, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control353 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control353() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Sami Extended Norway" with Value "66619". It sorts after the Finland-Sweden
        ' entry because 'N' follows 'F', which keeps the ascending Text order.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Sami Extended Norway"
        ctrl.Value = "66619"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49961, 69, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control354 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control354() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Scottish Gaelic" item with Value "71689". This is the only five-digit Value
        ' here that does not begin with "66".
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Scottish Gaelic"
        ctrl.Value = "71689"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50072, 64, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control355 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control355() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Serbian (Cyrillic)" with Value "3098". The next builder makes "Serbian (Latin)",
        ' so the two differ only in the bracketed part of Text and in their distinct Value
        ' strings.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Serbian (Cyrillic)"
        ' "3098" and the "2074" of the next builder are different strings. Each of the two Serbian
        ' items therefore keeps its own identity when one of them is selected.
        ctrl.Value = "3098"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50178, 66, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control356 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control356() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Serbian (Latin)" with Value "2074", using the same create, skin, assign, trace,
        ' return order as the other builders.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Serbian (Latin)"
        ctrl.Value = "2074"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50286, 63, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control357 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control357() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Sesotho sa Leboa" with Value "1132". The Text contains spaces and is stored
        ' exactly as written, with no trimming or reformatting.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Sesotho sa Leboa"
        ctrl.Value = "1132"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50391, 64, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control358 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control358() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the "Setswana" item with Value "1074". Since this function is private, only code
        ' inside this class can call it to get the item.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Setswana"
        ctrl.Value = "1074"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50497, 56, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control359 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control359() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Sinhala" with Value "1115". The following builder makes a second Sinhala entry
        ' whose Text starts the same way but has a suffix, so it sorts after this one.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Sinhala"
        ctrl.Value = "1115"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50595, 55, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control360 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control360() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Sinhala - wij 9". The digit in the Text is just part of the label, and the
        ' item's identifying Value is the separate string "66651".
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Sinhala - wij 9"
        ctrl.Value = "66651"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50692, 64, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control361 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control361() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Slovak" with Value "1051". Like the other plain language names in this file, its
        ' Value has four digits.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Slovak"
        ctrl.Value = "1051"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50798, 54, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control362 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control362() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Slovak (QWERTY)" with Value "66587". This is one of the five-digit Values
        ' beginning with "66" in this file.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Slovak (QWERTY)"
        ctrl.Value = "66587"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50894, 64, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control363 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control363() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Slovenian" with Value "1060". "Slovenian" sorts after "Slovak (QWERTY)" because
        ' 'e' follows 'a' at the fourth character.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Slovenian"
        ctrl.Value = "1060"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51000, 57, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control364 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control364() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Sora". Its Value "1051648" is the only seven-digit Value in this file, so any
        ' code that assumes Values of at most six characters would mishandle this item.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Sora"
        ctrl.Value = "1051648"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51099, 55, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control365 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control365() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Sorbian Extended" with Value "66606". It is the first of three consecutive
        ' Sorbian entries, ordered by the word after "Sorbian".
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Sorbian Extended"
        ctrl.Value = "66606"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51196, 65, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control366 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control366() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Sorbian Standard" with Value "132142". The next builder's Text adds " (Legacy)"
        ' to this one, so the plain name comes first in the ascending order.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Sorbian Standard"
        ctrl.Value = "132142"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51303, 66, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control367 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control367() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Sorbian Standard (Legacy)" with Value "1070". It shares its first words with the
        ' previous item but has a distinct four-digit Value.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Sorbian Standard (Legacy)"
        ctrl.Value = "1070"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51411, 73, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control368 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control368() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Spanish" with Value "1034". As in each builder, the two assignments come after
        ' ApplyStyleSheetSkin, so a skin cannot replace this label.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Spanish"
        ctrl.Value = "1034"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51526, 55, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control369 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control369() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Spanish Variation" with Value "66570". Its Value differs from the plain Spanish
        ' item's "1034", so the two entries stay distinct.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Spanish Variation"
        ctrl.Value = "66570"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51623, 66, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control370 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control370() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Swedish" with Value "1053". The following builder's Text extends this name, so
        ' the shorter one comes first.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Swedish"
        ctrl.Value = "1053"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51731, 55, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control371 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control371() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Swedish with Sami" with Value "2107". "Sami" also appears in two earlier Texts,
        ' but this item's Value "2107" is not shared with any of them.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Swedish with Sami"
        ctrl.Value = "2107"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51828, 65, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control372 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control372() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Swiss French" with Value "4108". Among the four-digit Values in this file, this
        ' is the only one starting with "4".
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Swiss French"
        ctrl.Value = "4108"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51935, 60, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control373 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control373() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Swiss German" with Value "2055". It sorts after "Swiss French" because 'G'
        ' follows 'F'.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Swiss German"
        ctrl.Value = "2055"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52037, 60, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control374 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control374() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Syriac" with Value "1114". The next builder adds "Syriac Phonetic", which has a
        ' different Value.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Syriac"
        ctrl.Value = "1114"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52139, 54, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control375 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control375() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Syriac Phonetic" with Value "66650". This is one less than the "66651" of the
        ' Sinhala - wij 9 item, but the two strings are still distinct, so neither item can be
        ' mistaken for the other.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Syriac Phonetic"
        ctrl.Value = "66650"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52235, 64, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control376 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control376() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Tai Le" with Value "199680". This is the first item whose Text starts with 'T',
        ' following all the 'S' entries above.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Tai Le"
        ctrl.Value = "199680"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52341, 56, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control377 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control377() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Tajik" with Value "1064", with the same fixed step order and no conditions or
        ' branches.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Tajik"
        ctrl.Value = "1064"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52439, 53, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control378 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control378() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Tamil" with Value "1097". Because each builder creates a new item, changing this
        ' label affects only items built after the edit.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Tamil"
        ctrl.Value = "1097"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52534, 53, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control379 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control379() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Tatar" with Value "66628". The next builder's "Tatar (Legacy)" uses the
        ' four-digit "1092" instead.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Tatar"
        ctrl.Value = "66628"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52629, 54, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control380 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control380() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Tatar (Legacy)" with Value "1092". It sits right after plain "Tatar", keeping
        ' the ascending Text order.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Tatar (Legacy)"
        ctrl.Value = "1092"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52725, 62, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control381 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control381() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Telugu" with Value "1098". This is one more than the "1097" of Tamil, but Values
        ' are compared as strings, so nearness carries no meaning in this code.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Telugu"
        ctrl.Value = "1098"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52829, 54, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control382 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control382() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Thai Kedmanee" with Value "1054". It is the first of four Thai entries, arranged
        ' as two base names, each followed by a "(non-ShiftLock)" variant.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Thai Kedmanee"
        ctrl.Value = "1054"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52925, 61, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control383 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control383() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Thai Kedmanee (non-ShiftLock)" with Value "132126". The hyphenated word in the
        ' brackets is kept as written in the Text.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Thai Kedmanee (non-ShiftLock)"
        ctrl.Value = "132126"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53028, 79, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control384 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control384() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Thai Pattachote" with Value "66590". It follows both Kedmanee entries because
        ' 'P' comes after 'K'.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Thai Pattachote"
        ctrl.Value = "66590"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53149, 64, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control385 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control385() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Thai Pattachote (non-ShiftLock)" with Value "197662". At 32 characters this Text
        ' is the longest in this file, so any fixed display width must fit it.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Thai Pattachote (non-ShiftLock)"
        ctrl.Value = "197662"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53255, 81, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control386 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control386() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Tibetan (PRC - Legacy)" with Value "1105". In this Text the hyphen sits inside
        ' the brackets, unlike in "Russian - Mnemonic".
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Tibetan (PRC - Legacy)"
        ctrl.Value = "1105"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53378, 70, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control387 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control387() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Tibetan (PRC - Standard)" with Value "66641". It sorts after the Legacy entry
        ' because 'S' follows 'L'.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Tibetan (PRC - Standard)"
        ctrl.Value = "66641"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53490, 73, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control388 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control388() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Tifinagh (Basic)" with Value "330752". This six-digit string differs from the
        ' Full variant's "396288" in the next builder.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Tifinagh (Basic)"
        ctrl.Value = "330752"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53605, 66, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control389 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control389() As Telerik.Web.UI.RadComboBoxItem
        ' Builds "Tifinagh (Full)" with Value "396288". This is the last builder in this file, and
        ' it has the highest first trace integer, 53713.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Tifinagh (Full)"
        ctrl.Value = "396288"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53713, 65, False)
        Return ctrl
    End Function

End Class
End Namespace
