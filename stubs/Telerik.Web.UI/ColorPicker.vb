' Stand-in for the commercial control suite's RadColorPicker, written from the page's calls: the
' preset's palette as radio swatches plus a custom colour input, posting the chosen colour back as
' SelectedColor.
Namespace Telerik.Web.UI

    ''' <summary>
    ''' The palettes a RadColorPicker can show. The names are the values of the page's
    ''' BaseColorPalette and BackgroundColorPalette items, numbered from 0 in that order.
    ''' </summary>
    Public Enum ColorPreset
        Apex = 0
        Aspect = 1
        Civic = 2
        Concourse = 3
        Equity = 4
        Flow = 5
        Foundry = 6
        Median = 7
        Metro = 8
        [Module] = 9
        Office = 10
        Opulent = 11
        Oriel = 12
        Origin = 13
        Paper = 14
        Solstice = 15
        Technic = 16
        Trek = 17
        Urban = 18
        Verve = 19
    End Enum

    ''' <summary>
    ''' Shows the preset's swatches as radio inputs named UniqueID (value "#RRGGBB") and, with
    ''' EnableCustomColor, a "custom" radio with an &lt;input type="color"&gt; named UniqueID$custom.
    ''' The chosen colour posts back as SelectedColor (Color.Empty when none) and is kept in view
    ''' state; a disabled picker posts nothing and keeps its colour.
    ''' </summary>
    Public Class RadColorPicker
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Private Const CustomValue As String = "custom"

        Public Property EnableCustomColor As Boolean

        Public Property Preset As ColorPreset
            Get
                Dim value As Object = ViewState("Preset")
                If value Is Nothing Then Return ColorPreset.Apex
                Return CType(value, ColorPreset)
            End Get
            Set(value As ColorPreset)
                ViewState("Preset") = value
            End Set
        End Property

        Public Property SelectedColor As System.Drawing.Color
            Get
                Dim value As String = CStr(ViewState("SelectedColor"))
                If String.IsNullOrEmpty(value) Then Return System.Drawing.Color.Empty
                ' An unnamed colour, so that ColorTranslator.ToHtml gives "#RRGGBB" (not "White").
                Dim color As System.Drawing.Color = System.Drawing.ColorTranslator.FromHtml(value)
                Return System.Drawing.Color.FromArgb(color.R, color.G, color.B)
            End Get
            Set(value As System.Drawing.Color)
                ViewState("SelectedColor") = If(value.IsEmpty, "", HexColor(value))
            End Set
        End Property

#Region "Palettes"

        ''' <summary>
        ''' Ten colours per preset: white, black, a light and a dark tone, then six accents. The
        ''' palette shows them followed by two lighter tints of the last eight.
        ''' </summary>
        Private Shared ReadOnly PresetColors As String() = {
            "#FFFFFF #000000 #C9C2D1 #69676D #CEB966 #9CB084 #6BB1C9 #6585CF #7E6BC9 #A379BB",
            "#FFFFFF #000000 #E3DED1 #323232 #F07F09 #9F2936 #1B587C #4E8542 #604878 #C19859",
            "#FFFFFF #000000 #C5D1D7 #646B86 #D16349 #CCB400 #8CADAE #8C7B70 #8FB08C #D19049",
            "#FFFFFF #000000 #DEF5FA #464646 #2DA2BF #DA1F28 #EB641B #39639D #474B78 #7D3C4A",
            "#FFFFFF #000000 #E9E5DC #696464 #D34817 #9B2D1F #A28E6A #956251 #918485 #855D5D",
            "#FFFFFF #000000 #DBF5F9 #04617B #0F6FC6 #009DD9 #0BD0D9 #10CF9B #7CCA62 #A5C249",
            "#FFFFFF #000000 #EAEBDE #676A55 #72A376 #B0CCB0 #A8CDD7 #C0BEAF #CEC597 #E8B7B7",
            "#FFFFFF #000000 #EBDDC3 #775F55 #94B6D2 #DD8047 #A5AB81 #D8B25C #7BA79D #968C8C",
            "#FFFFFF #000000 #D6ECFF #4E5B6F #7FD13B #EA157A #FEB80A #00ADDC #738AC8 #1AB39F",
            "#FFFFFF #000000 #D4D4D4 #5A6378 #F0AD00 #60B5CC #E66C7D #6BB76D #E88651 #C64847",
            "#FFFFFF #000000 #EEECE1 #1F497D #4F81BD #C0504D #9BBB59 #8064A2 #4BACC6 #F79646",
            "#FFFFFF #000000 #F4E7ED #B13F9A #B83D68 #AC66BB #DE6C36 #F9B639 #CF6DA4 #FA8D3D",
            "#FFFFFF #000000 #FFF39D #575F6D #FE8637 #7598D9 #B32C16 #F5CD2D #AEBAD5 #777C84",
            "#FFFFFF #000000 #DDE9EC #464653 #727CA3 #9FB8CD #D2DA7A #FADA7A #B88472 #8E736A",
            "#FFFFFF #000000 #FEFAC9 #444D26 #A5B592 #F3A447 #E7BC29 #D092A7 #9C85C0 #809EC2",
            "#FFFFFF #000000 #E7DEC9 #4F271C #3891A7 #FEB80A #C32D2E #84AA33 #964305 #475A8D",
            "#FFFFFF #000000 #D4D2D0 #3B3B3B #6EA0B0 #CCAF0A #8D89A4 #748560 #9E9273 #7E848D",
            "#FFFFFF #000000 #FBEEC9 #4E3B30 #F0A22E #A5644E #B58B80 #C3986D #A19574 #C17529",
            "#FFFFFF #000000 #DEDEDE #424456 #53548A #438086 #A04DA3 #C4652D #8B5D3D #5C92B5",
            "#FFFFFF #000000 #D2D2D2 #666666 #FF388C #E40059 #9C007F #68007F #005BD3 #00349E"}

        ''' <summary>The preset's swatches in rows: its ten colours, then tints 80% and 60% lighter.</summary>
        Private Shared Function PaletteRows(preset As ColorPreset) As List(Of List(Of String))
            Dim index As Integer = CInt(preset)
            If index < 0 OrElse index >= PresetColors.Length Then index = 0
            Dim baseColors As String() = PresetColors(index).Split(" "c)
            Dim rows As New List(Of List(Of String))()
            rows.Add(baseColors.ToList())
            For Each lighter As Double In New Double() {0.8, 0.6}
                Dim row As New List(Of String)()
                For i As Integer = 2 To baseColors.Length - 1
                    row.Add(Tint(baseColors(i), lighter))
                Next
                rows.Add(row)
            Next
            Return rows
        End Function

        Private Shared Function Tint(html As String, amount As Double) As String
            Dim color As System.Drawing.Color = System.Drawing.ColorTranslator.FromHtml(html)
            Dim lighten As Func(Of Integer, Integer) = Function(c) CInt(Math.Round(c + (255 - c) * amount))
            Return HexColor(System.Drawing.Color.FromArgb(lighten(color.R), lighten(color.G), lighten(color.B)))
        End Function

        Private Shared Function HexColor(color As System.Drawing.Color) As String
            Return "#" & color.R.ToString("X2") & color.G.ToString("X2") & color.B.ToString("X2")
        End Function

        Private Shared ReadOnly CustomColorPattern As New System.Text.RegularExpressions.Regex("^#[0-9a-fA-F]{6}$")

#End Region

        Public Function LoadPostData(postDataKey As String, postCollection As System.Collections.Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = postCollection(postDataKey)
            If posted Is Nothing Then Return False
            Page.ClientScript.ValidateEvent(UniqueID, posted)
            If posted = CustomValue Then
                Dim custom As String = postCollection(UniqueID & IdSeparator & CustomValue)
                If custom Is Nothing OrElse Not CustomColorPattern.IsMatch(custom) Then Return False
                posted = custom
            End If
            SelectedColor = System.Drawing.ColorTranslator.FromHtml(posted)
            Return False
        End Function

        ''' <summary>
        ''' LoadPostData always returns False and this method is empty, so in this stub a changed
        ''' colour never raises a server event; Telerik's RadColorPicker raises its ColorChanged
        ''' server event when a postback carries a new colour.
        ''' </summary>
        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

#Region "Rendering"

        Private Const PickerStyle As String =
            "<style type=""text/css"">" & vbLf &
            ".rcpPalette label { display: inline-block; margin: 1px; cursor: pointer; }" & vbLf &
            ".rcpPalette label input { position: absolute; opacity: 0; width: 0; height: 0; margin: 0; }" & vbLf &
            ".rcpPalette label span { display: inline-block; width: 14px; height: 14px; border: 1px solid #bbb; }" & vbLf &
            ".rcpPalette label input:checked + span { outline: 2px solid #000; outline-offset: 1px; }" & vbLf &
            ".rcpPalette label input:focus + span { outline: 2px dotted #555; }" & vbLf &
            ".rcpPalette label input:disabled + span { opacity: 0.5; cursor: default; }" & vbLf &
            "</style>" & vbLf

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Page IsNot Nothing Then
                Page.ClientScript.RegisterClientScriptBlock(GetType(RadColorPicker), "RadColorPicker_Style", PickerStyle, False)
            End If
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            If Page IsNot Nothing Then Page.VerifyRenderingInServerForm(Me)
            MyBase.Render(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim selected As System.Drawing.Color = SelectedColor
            Dim selectedHex As String = If(selected.IsEmpty, "", HexColor(selected))
            Dim enabled As Boolean = IsEnabled
            Dim inPalette As Boolean = False

            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rcpPalette")
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            For Each row As List(Of String) In PaletteRows(Preset)
                writer.RenderBeginTag(HtmlTextWriterTag.Div)
                For Each swatch As String In row
                    Dim isSelected As Boolean = (swatch = selectedHex) AndAlso Not inPalette
                    If isSelected Then inPalette = True
                    writer.AddAttribute(HtmlTextWriterAttribute.Title, swatch)
                    writer.RenderBeginTag(HtmlTextWriterTag.Label)
                    RenderRadio(writer, swatch, isSelected, enabled, Nothing)
                    writer.AddStyleAttribute(HtmlTextWriterStyle.BackgroundColor, swatch)
                    writer.RenderBeginTag(HtmlTextWriterTag.Span)
                    writer.RenderEndTag()
                    writer.RenderEndTag()
                Next
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()

            If EnableCustomColor Then
                Dim customID As String = ClientID & "_" & CustomValue
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rcpCustom")
                writer.RenderBeginTag(HtmlTextWriterTag.Div)
                writer.RenderBeginTag(HtmlTextWriterTag.Label)
                RenderRadio(writer, CustomValue, Not inPalette AndAlso Not selected.IsEmpty, enabled, customID)
                writer.Write(" Custom colour ")
                writer.RenderEndTag()
                writer.AddAttribute(HtmlTextWriterAttribute.Type, "color")
                writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID & IdSeparator & CustomValue)
                writer.AddAttribute(HtmlTextWriterAttribute.Value, If(selectedHex = "", "#ffffff", selectedHex.ToLowerInvariant()))
                writer.AddAttribute(HtmlTextWriterAttribute.Title, "Custom colour")
                If enabled Then
                    Dim check As String = "document.getElementById('" & customID & "').checked = true;"
                    writer.AddAttribute("oninput", check)
                    writer.AddAttribute(HtmlTextWriterAttribute.Onchange, check)
                Else
                    writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
                End If
                writer.RenderBeginTag(HtmlTextWriterTag.Input)
                writer.RenderEndTag()
                writer.RenderEndTag()
            End If
        End Sub

        Private Sub RenderRadio(writer As HtmlTextWriter, value As String, isChecked As Boolean, enabled As Boolean, id As String)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "radio")
            If id IsNot Nothing Then writer.AddAttribute(HtmlTextWriterAttribute.Id, id)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, value)
            If isChecked Then writer.AddAttribute(HtmlTextWriterAttribute.Checked, "checked")
            If enabled Then
                If Page IsNot Nothing Then Page.ClientScript.RegisterForEventValidation(UniqueID, value)
            Else
                writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
            End If
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
        End Sub

#End Region

    End Class

End Namespace
