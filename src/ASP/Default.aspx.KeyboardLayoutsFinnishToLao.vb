Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    '''<summary>
    '''__BuildControl__control263 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control263() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds one Telerik combo box entry. It creates a new RadComboBoxItem, gives it the
        ' page's stylesheet skin, sets its label and value, and returns it without adding it to
        ' any list, so the caller places it. DebuggerNonUserCode makes the debugger step over this
        ' method by default.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The skin goes on before Text and Value. ApplyStyleSheetSkin applies the page's
        ' StyleSheetTheme, and properties assigned after it override the skin. If this call moved
        ' below the assignments, the skin could replace them.
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text is the label shown in the list. The builders in this file are numbered in the
        ' ordinal alphabetical order of their Text, from "Finnish with Sami" at 263 to "Lao" at
        ' 305. A new item keeps that order only if it takes a number at the matching point.
        ctrl.Text = "Finnish with Sami"
        ' Value is a string, not a number. Code that reads the selected value gets "67643" as text
        ' and must parse it before doing arithmetic or numeric comparison.
        ctrl.Value = "67643"
        ' The call comes only after Text and Value are set, so the array's first element is the
        ' finished item. The other four elements are literals written into the call and are not
        ' recomputed when the label or value above is edited.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40600, 66, False})
        ' Every call creates a new instance. Calling the builder twice yields two separate items
        ' with equal Text and Value, not a shared one.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control264 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control264() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' As in every builder here, the skin is applied before the assignments, so no skin setting
        ' can replace the "French" label or its value.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "French"
        ' As text, "1036" sorts after "1031" (German, builder 271) and before "1037" (Hebrew,
        ' builder 285). A numeric sort gives the same order for these three, because all three
        ' have four digits.
        ctrl.Value = "1036"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40708, 54, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control265 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control265() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Futhark"
        ' At seven digits, "1182720" is among the longest Values here. It still fits an Int32,
        ' whose limit is 2,147,483,647, so Integer.Parse accepts every Value shown. As text it
        ' sorts before "789504" (Gothic), even though it is the larger number.
        ctrl.Value = "1182720"
        ' The third element of the trace array grows with the builder number, from 40600 in
        ' builder 263 to 44902 in builder 305. These are fixed literals, so reordering or
        ' inserting builders leaves them unchanged.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40804, 58, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control266 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control266() As Global.Telerik.Web.UI.RadComboBoxItem
        ' ctrl is the only reference the builder keeps, and the page gets no field for the item.
        ' Code that needs the item later must hold on to the returned value.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Plain "Georgian" is the first of five labels starting with "Georgian" (builders 266 to
        ' 270). Exact Text comparison tells them apart; a prefix match on "Georgian" returns all
        ' five.
        ctrl.Text = "Georgian"
        ctrl.Value = "1079"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40904, 56, False})
        ' The item is returned with no parent control. It joins a combo box only when the caller
        ' adds it to that box's Items.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control267 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control267() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The parentheses are part of the label. Code matching on Text must include " (Ergonomic)"
        ' exactly, including the space before the bracket.
        ctrl.Text = "Georgian (Ergonomic)"
        ' "132151" differs from plain Georgian's "1079", so the Georgian variants stay separable
        ' by Value even though their labels share a prefix.
        ctrl.Value = "132151"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41002, 70, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control268 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control268() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This item sorts after "Georgian (Ergonomic)" because "O" follows "E" in ordinal order,
        ' and the builder numbers follow that same order.
        ctrl.Text = "Georgian (Old Alphabets)"
        ctrl.Value = "263223"
        ' Trace data is passed after the item is fully configured and before it is returned.
        ' Nothing in the builder reads anything back from that call.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41114, 74, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control269 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control269() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Georgian (QWERTY)"
        ' "66615" is numerically smaller than "263223" (builder 268) but sorts after it as text,
        ' because "6" is greater than "2". Compare Values as integers wherever numeric order
        ' matters.
        ctrl.Value = "66615"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41230, 66, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control270 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control270() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This is the longest label in the file. Label and Value are set independently, so
        ' shortening the label needs no change to the Value on the next line.
        ctrl.Text = "Georgian Ministry of Education and Science Schools"
        ' "197687" and "197640" (Greek (220) Latin, builder 276) differ only in their last two
        ' digits. With equal lengths, text order matches numeric order and "197640" comes first.
        ctrl.Value = "197687"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41338, 100, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control271 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control271() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This is the first of two labels beginning with "German". "Georgian" sorts ahead of both
        ' because its third letter "o" precedes "r".
        ctrl.Text = "German"
        ' "1031" is the smallest Value in this file both as a number and as text, so this item
        ' comes first under either kind of sort by Value.
        ctrl.Value = "1031"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41480, 54, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control272 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control272() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This label differs from builder 271's only by the " (IBM)" suffix, so code comparing
        ' Text must not trim or shorten it.
        ctrl.Text = "German (IBM)"
        ' "66567" is one less than "66568" on the Greek (220) item. They are still different
        ' strings, so a lookup by Value finds each item separately.
        ctrl.Value = "66567"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41576, 61, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control273 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control273() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Gothic"
        ' Among the six-digit Values here, "789504" is the largest both as a number and as text.
        ' Equal length makes text and numeric order agree, which is not true across different
        ' lengths.
        ctrl.Value = "789504"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41679, 56, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control274 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control274() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This is the first of seven labels starting with "Greek" (builders 274 to 280).
        ' "Greenlandic" (281) shares only "Gree", so a prefix filter on "Gree" returns eight items
        ' and one on "Greek" returns seven.
        ctrl.Text = "Greek"
        ctrl.Value = "1032"
        ' The trace array is built fresh in each call, and its second element is Nothing in every
        ' builder shown here.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41777, 53, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control275 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control275() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The digits inside the parentheses are text. "Greek (220)" and "Greek (319)" differ only
        ' there, and each is also the start of a "Latin" label (builders 276 and 278), so only
        ' exact matching separates all four.
        ctrl.Text = "Greek (220)"
        ctrl.Value = "66568"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41872, 60, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control276 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control276() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This label extends builder 275's with " Latin", so a StartsWith test for "Greek (220)"
        ' is true for both items.
        ctrl.Text = "Greek (220) Latin"
        ctrl.Value = "197640"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41974, 67, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control277 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control277() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Greek (319)"
        ' "132104" and "132151" (Georgian (Ergonomic)) share the prefix "1321". Both have six
        ' digits, so text and numeric order agree and "132104" comes first.
        ctrl.Value = "132104"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42083, 61, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control278 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control278() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Like every builder, this one keeps the item only in its local variable until the Return
        ' hands it over.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Greek (319) Latin"
        ' "263176" sits just below "263223" (Georgian (Old Alphabets)). With six digits each,
        ' sorting these two as text gives the same order as sorting them as numbers.
        ctrl.Value = "263176"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42186, 67, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control279 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control279() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' "Greek Latin" sorts after "Greek (319) Latin" because "(" comes before "L" in ordinal
        ' order, and the builder numbers keep that order.
        ctrl.Text = "Greek Latin"
        ctrl.Value = "328712"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42295, 61, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control280 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control280() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This is the last of the "Greek" labels. "Polytonic" sorts after "Latin" by its first
        ' letter.
        ctrl.Text = "Greek Polytonic"
        ' "394248" is assigned once and never changed afterwards, so the trace call and the return
        ' both see this string.
        ctrl.Value = "394248"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42398, 65, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control281 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control281() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Greenlandic"
        ' "1135" and "1136" (Igbo, builder 290) are consecutive numbers on items far apart in this
        ' file, because the builder order follows Text, not Value.
        ctrl.Value = "1135"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42505, 59, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control282 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control282() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Guarani"
        ' As text, "1140" sorts before "1182720", and it is also smaller as a number. That
        ' agreement comes from the leading digits and does not hold in general, as "2141" against
        ' "16393" shows.
        ctrl.Value = "1140"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42606, 55, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control283 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control283() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Gujarati"
        ctrl.Value = "1095"
        ' The third trace element here is 42703. These literals rise by roughly a hundred per
        ' builder, but none of the builders reads or depends on them.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42703, 56, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control284 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control284() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' "Hausa" is the first label here starting with "H", and builders 284 to 288 hold all the
        ' "H" labels.
        ctrl.Text = "Hausa"
        ctrl.Value = "1128"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42801, 53, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control285 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control285() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Hebrew"
        ctrl.Value = "1037"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42896, 54, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control286 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control286() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' "66617" is five digits, like the Values of the "(QWERTY)" and "(IBM)" variants, rather
        ' than four digits like "Hebrew" on builder 285.
        ctrl.Text = "Hindi Traditional"
        ctrl.Value = "66617"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42992, 66, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control287 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control287() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Plain "Hungarian" is a prefix of builder 288's label, so a prefix match on it returns
        ' both items.
        ctrl.Text = "Hungarian"
        ctrl.Value = "1038"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43100, 57, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control288 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control288() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The space, digits and hyphen all belong to the label. Ordinal sorting puts this item
        ' directly after plain "Hungarian", which it extends.
        ctrl.Text = "Hungarian 101-key"
        ctrl.Value = "66574"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43199, 66, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control289 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control289() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Icelandic"
        ctrl.Value = "1039"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43307, 57, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control290 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control290() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Igbo"
        ctrl.Value = "1136"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43406, 52, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control291 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control291() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "India"
        ' As text, "16393" sorts before "2141" (builder 292) because "1" precedes "2", even though
        ' 16393 is the larger number.
        ctrl.Value = "16393"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43500, 54, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control292 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control292() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The spaced hyphen is part of the label, so "Inuktitut-Latin" without the spaces would
        ' not equal this Text.
        ctrl.Text = "Inuktitut - Latin"
        ctrl.Value = "2141"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43596, 65, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control293 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control293() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This label shares the prefix "Inuktitut - " with builder 292, so only the part after the
        ' hyphen separates the two by Text.
        ctrl.Text = "Inuktitut - Naqittaut"
        ctrl.Value = "66653"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43703, 70, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control294 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control294() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Irish"
        ' "6153" is one of the few four-digit Values here that do not start with "1". As text it
        ' sorts after every Value starting with "1" to "3" and before every one starting with
        ' "66", "67" or "7".
        ctrl.Value = "6153"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43815, 53, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control295 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control295() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Plain "Italian" is a prefix of builder 296's "Italian (142)", so ordinal sorting places
        ' it first.
        ctrl.Text = "Italian"
        ctrl.Value = "1040"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43910, 55, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control296 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control296() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Italian (142)"
        ' "66576" differs from "66574" (Hungarian 101-key) only in its last digit. Equal lengths
        ' keep text and numeric order the same for this pair.
        ctrl.Value = "66576"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44007, 62, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control297 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control297() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese"
        ctrl.Value = "1041"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44111, 56, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control298 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control298() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Javanese"
        ' "1117184" is one of two seven-digit Values here, with "1182720". Because the lengths are
        ' equal, text and numeric order agree and this one comes first.
        ctrl.Value = "1117184"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44209, 59, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control299 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control299() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Kannada"
        ' "1099" and "1095" (Gujarati) are both four digits, so as text and as numbers "1095"
        ' sorts first.
        ctrl.Value = "1099"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44310, 55, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control300 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control300() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Kazakh"
        ' Item numbering follows the label, so "Kazakh" comes after "Kannada" because "z" follows
        ' "n" at the third letter, not because of its Value.
        ctrl.Value = "1087"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44407, 54, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control301 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control301() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Khmer"
        ctrl.Value = "1107"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44503, 53, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control302 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control302() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This label extends builder 301's "Khmer" with a parenthesised suffix, so both items
        ' match a prefix search on "Khmer".
        ctrl.Text = "Khmer (NIDA)"
        ' "66643" and "66653" (Inuktitut - Naqittaut) differ only in the fourth digit and have
        ' equal length, so "66643" sorts first both as text and as a number.
        ctrl.Value = "66643"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44598, 61, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control303 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control303() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean"
        ctrl.Value = "1042"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44701, 54, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control304 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control304() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The two-word label is matched as a whole; "Kyrgyz" alone would not equal this Text.
        ctrl.Text = "Kyrgyz Cyrillic"
        ctrl.Value = "1088"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44797, 63, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control305 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control305() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This is the last builder in the file. "Lao" is the shortest label here, at three
        ' letters.
        ctrl.Text = "Lao"
        ctrl.Value = "1108"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44902, 51, False})
        ' Like every builder here, this one returns the item it created and never returns Nothing.
        Return ctrl
    End Function

End Class
End Namespace
