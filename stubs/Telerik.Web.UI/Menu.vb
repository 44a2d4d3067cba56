' Stand-in for the commercial control suite's RadMenu, written from the page's calls: nested lists
' with a small inline script (no library) that opens the child items and posts a click back.
Namespace Telerik.Web.UI

    ''' <summary>
    ''' A menu. A click on an item with child items opens them; a click on any other item first calls
    ''' the client function OnClientItemClicking names as fn(sender, args) (sender.get_element(),
    ''' args.get_item() with get_text/get_value/set_value, args.set_cancel), then, unless cancelled or
    ''' the item's PostBack is False, posts back: the item's client value goes in a hidden field and
    ''' ItemClick is raised with that item, its Value set to it.
    ''' </summary>
    Public Class RadMenu
        Inherits RadDataBoundControl
        Implements IPostBackEventHandler

        ''' <summary>
        ''' The inline script builds no client-side component, so $find on the menu's client ID
        ''' returns null here, unlike the library's RadMenu, which registers a client object with
        ''' its own API. The clicking handler only gets the small sender and args objects built in
        ''' click.
        ''' </summary>
        Private Const Script As String = "var RadMenuStub = {
  menu: function (el) { while (el && !/(^| )RadMenu( |$)/.test(el.className || '')) { el = el.parentNode; } return el; },
  image: function (a, name) { var img = a.getElementsByTagName('img')[0], src = img && img.getAttribute(name); if (src) { img.src = src; } },
  close: function () {
    var groups = document.querySelectorAll('.RadMenu .rmSlide');
    for (var i = 0; i < groups.length; i++) {
      if (groups[i].style.display != 'none') { groups[i].style.display = 'none'; RadMenuStub.image(groups[i].previousElementSibling, 'data-src'); }
    }
  },
  toggle: function (a, open) {
    var group = a.nextElementSibling;
    if (open === undefined) { open = group.style.display == 'none'; }
    RadMenuStub.close();
    if (open) { group.style.display = 'block'; RadMenuStub.image(a, 'data-expanded'); }
    return false;
  },
  hover: function (a, over) { if (!a.nextElementSibling || a.nextElementSibling.style.display == 'none') { RadMenuStub.image(a, over ? 'data-hover' : 'data-src'); } },
  focus: function (a, on) { var c = ' ' + a.getAttribute('data-focused'); a.className = a.className.replace(c, '') + (on ? c : ''); },
  click: function (a) {
    var menu = RadMenuStub.menu(a), cancel = false, handler = window[menu.getAttribute('data-clicking')];
    var item = { get_text: function () { return a.getAttribute('data-text'); },
                 get_value: function () { return a.getAttribute('data-value'); },
                 set_value: function (v) { a.setAttribute('data-value', v); } };
    if (typeof handler == 'function') {
      handler({ get_element: function () { return menu; } },
              { get_item: function () { return item; }, set_cancel: function (c) { cancel = c; }, get_cancel: function () { return cancel; } });
    }
    RadMenuStub.close();
    if (cancel || a.getAttribute('data-postback') != '1') { return false; }
    menu.querySelector('input.rmValue').value = item.get_value();
    return true;
  }
};
document.addEventListener('click', function (e) { if (!RadMenuStub.menu(e.target)) { RadMenuStub.close(); } });
"

        Public Event ItemClick As RadMenuEventHandler

        Public ReadOnly Property Items As New RadMenuItemCollection

        ''' <summary>The name of a global client function called before an item's click posts back.</summary>
        Public Property OnClientItemClicking As String = ""

        ''' <summary>True: child items open on a click; False: also when the pointer is over the item.</summary>
        Public Property ClickToOpen As Boolean

        Public ReadOnly Property ExpandAnimation As New AnimationSettings

        Public ReadOnly Property CollapseAnimation As New AnimationSettings

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        ''' <summary>The items are the menu's own (no data source); binding leaves them as they are.</summary>
        Public Overrides Sub DataBind()
            OnDataBinding(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnItemClick(e As RadMenuEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        ''' <summary>The argument is the item's path of indexes, e.g. "0:0".</summary>
        Private Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Page.ClientScript.ValidateEvent(UniqueID, eventArgument)
            Dim item As RadMenuItem = Nothing
            Dim level As RadMenuItemCollection = Items
            For Each part As String In eventArgument.Split(":"c)
                Dim index As Integer = CInt(part)
                If index < 0 OrElse index >= level.Count Then
                    Return
                End If
                item = level(index)
                level = item.Items
            Next
            ' The posted hidden field overwrites the item's Value, so a set_value call in the
            ' clicking handler reaches the server on every click; the library's RadMenu keeps
            ' client-side item changes only when they are made between trackChanges and
            ' commitChanges.
            Dim value As String = Page.Request.Form(UniqueID & "$Value")
            If value IsNot Nothing Then
                item.Value = value
            End If
            OnItemClick(New RadMenuEventArgs(item))
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadMenu), "RadMenuStub", Script, True)
            Page.ClientScript.GetPostBackEventReference(Me, "")
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            If CssClass = "" Then
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadMenu RadMenu_" & Skin)
            End If
            writer.AddAttribute("data-clicking", OnClientItemClicking)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            RenderGroup(writer, Items, "", True, Nothing)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID & "$Value")
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmValue")
            writer.AddAttribute(HtmlTextWriterAttribute.Value, "")
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
        End Sub

        Private Sub RenderGroup(writer As HtmlTextWriter, group As RadMenuItemCollection, path As String, root As Boolean, owner As RadMenuItem)
            If Not root Then
                ' The group is the element after the item's link (the script relies on it).
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmSlide")
                ' Every child group opens below its item (top:100%), nested groups included,
                ' shifted by the item's OffsetX and OffsetY. The library's RadMenu by default
                ' opens the groups of items in a vertical group to the side of the item.
                writer.AddAttribute(HtmlTextWriterAttribute.Style, "display:none;position:absolute;top:100%;left:" & owner.GroupSettings.OffsetX & "px;margin-top:" & owner.GroupSettings.OffsetY & "px;z-index:100;background-color:#fff;border:1px solid #ccc;white-space:nowrap;")
                writer.RenderBeginTag(HtmlTextWriterTag.Div)
            End If
            writer.AddAttribute(HtmlTextWriterAttribute.Class, If(root, "rmRootGroup rmHorizontal", "rmGroup rmVertical"))
            writer.AddAttribute(HtmlTextWriterAttribute.Style, "list-style:none;margin:0;padding:0;")
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For index As Integer = 0 To group.Count - 1
                Dim item As RadMenuItem = group(index)
                Dim itemPath As String = If(path = "", "", path & ":") & index
                Dim hasChildren As Boolean = item.Items.Count > 0
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmItem")
                writer.AddStyleAttribute("position", "relative")
                writer.AddStyleAttribute(HtmlTextWriterStyle.Display, If(root, "inline-block", "block"))
                If hasChildren AndAlso Not ClickToOpen Then
                    writer.AddAttribute("onmouseenter", "RadMenuStub.toggle(this.firstElementChild,true)")
                    writer.AddAttribute("onmouseleave", "RadMenuStub.close()")
                End If
                item.Attributes.AddAttributes(writer)
                writer.RenderBeginTag(HtmlTextWriterTag.Li)

                writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmLink")
                If hasChildren Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Onclick, "return RadMenuStub.toggle(this)")
                Else
                    Dim postBack As String = ""
                    If item.PostBack Then
                        Page.ClientScript.RegisterForEventValidation(UniqueID, itemPath)
                        postBack = Page.ClientScript.GetPostBackEventReference(Me, itemPath) & ";"
                    End If
                    writer.AddAttribute("data-text", item.Text)
                    writer.AddAttribute("data-value", item.Value)
                    writer.AddAttribute("data-postback", If(item.PostBack, "1", "0"))
                    writer.AddAttribute(HtmlTextWriterAttribute.Onclick, "if(RadMenuStub.click(this)){" & postBack & "}return false;")
                End If
                If item.HoveredImageUrl <> "" Then
                    writer.AddAttribute("onmouseover", "RadMenuStub.hover(this,true)")
                    writer.AddAttribute("onmouseout", "RadMenuStub.hover(this,false)")
                End If
                If item.FocusedCssClass <> "" Then
                    writer.AddAttribute("data-focused", item.FocusedCssClass)
                    writer.AddAttribute("onfocus", "RadMenuStub.focus(this,true)")
                    writer.AddAttribute("onblur", "RadMenuStub.focus(this,false)")
                End If
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                If item.ImageUrl <> "" Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Src, ResolveUrl(item.ImageUrl))
                    writer.AddAttribute("data-src", ResolveUrl(item.ImageUrl))
                    If item.HoveredImageUrl <> "" Then
                        writer.AddAttribute("data-hover", ResolveUrl(item.HoveredImageUrl))
                    End If
                    If item.ExpandedImageUrl <> "" Then
                        writer.AddAttribute("data-expanded", ResolveUrl(item.ExpandedImageUrl))
                    End If
                    writer.AddAttribute(HtmlTextWriterAttribute.Alt, item.Text)
                    writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmLeftImage")
                    writer.AddStyleAttribute("border", "0")
                    writer.AddStyleAttribute("vertical-align", "middle")
                    writer.RenderBeginTag(HtmlTextWriterTag.Img)
                    writer.RenderEndTag()
                End If
                If item.Text <> "" Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmText")
                    writer.RenderBeginTag(HtmlTextWriterTag.Span)
                    writer.WriteEncodedText(item.Text)
                    writer.RenderEndTag()
                End If
                writer.RenderEndTag()
                If hasChildren Then
                    RenderGroup(writer, item.Items, itemPath, False, item)
                End If
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
            If Not root Then
                writer.RenderEndTag()
            End If
        End Sub

    End Class

End Namespace
