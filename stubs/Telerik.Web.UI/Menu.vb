' Stands in for Telerik.Web.UI (which cannot be had here): the menu. Renders nested lists; clicking an item with
' children shows or hides them, clicking a PostBack item calls __doPostBack(menu UniqueID, index path "0:3")
' and the server raises ItemClick with that item.

Namespace Telerik.Web.UI
    Public Class MenuItemGroupSettings
        Public Property OffsetX As Integer
        Public Property OffsetY As Integer
    End Class

    Public Class RadMenuItem
        Inherits ControlItem
        ''' <summary>
        ''' HoveredImageUrl, ExpandedImageUrl, FocusedCssClass and GroupSettings offsets are never
        ''' read by this stub, so images and classes don't change on hover or expand as they do in
        ''' the real RadMenu.
        ''' </summary>
        Public Property ImageUrl As String
        Public Property HoveredImageUrl As String
        Public Property ExpandedImageUrl As String
        Public Property FocusedCssClass As String
        Public Property NavigateUrl As String
        Public Property PostBack As Boolean = True
        Public ReadOnly Property GroupSettings As New MenuItemGroupSettings
        Public ReadOnly Property Items As New RadMenuItemCollection
    End Class

    Public Class RadMenuItemCollection
        Inherits ObjectModel.Collection(Of RadMenuItem)
    End Class

    Public Class RadMenuEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As RadMenuItem
        Public Sub New(item As RadMenuItem)
            Me.Item = item
        End Sub
    End Class

    Public Delegate Sub RadMenuEventHandler(sender As Object, e As RadMenuEventArgs)

    Public Class RadMenu
        Inherits WebControl
        Implements IPostBackEventHandler
        Public Property Skin As String
        Public Property OnClientItemClicking As String
        ''' <summary>
        ''' ClickToOpen and both animation settings are not read here; in the real RadMenu, child
        ''' groups open on hover unless ClickToOpen is True and are animated.
        ''' </summary>
        Public Property ClickToOpen As Boolean
        Public ReadOnly Property ExpandAnimation As New AnimationSettings
        Public ReadOnly Property CollapseAnimation As New AnimationSettings
        Public ReadOnly Property Items As New RadMenuItemCollection
        Public Event ItemClick As RadMenuEventHandler

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim coll = Items, it As RadMenuItem = Nothing
            For Each s In eventArgument.Split(":"c)
                it = coll(Integer.Parse(s))
                coll = it.Items
            Next
            RaiseEvent ItemClick(Me, New RadMenuEventArgs(it))
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Shim.Register(Page)
        End Sub

        Protected Overrides Sub AddAttributesToRender(w As HtmlTextWriter)
            w.AddAttribute("data-rad", "menu")
            w.AddAttribute("data-uid", UniqueID)
            If OnClientItemClicking <> "" Then w.AddAttribute("data-clicking", OnClientItemClicking)
            If CssClass = "" Then w.AddAttribute("class", "RadMenu RadMenu_" & Skin)
            MyBase.AddAttributesToRender(w)
        End Sub

        Protected Overrides Sub RenderContents(w As HtmlTextWriter)
            RenderItems(w, Items, "")
        End Sub

        Private Sub RenderItems(w As HtmlTextWriter, items As RadMenuItemCollection, path As String)
            w.Write("<ul class=""rmGroup"" style=""list-style:none;margin:0;padding:0;" &
                    If(path = "", """>", "display:none;position:absolute;z-index:100;background:#fff;border:1px solid #ccc;white-space:nowrap"">"))
            For i = 0 To items.Count - 1
                Dim it = items(i)
                If Not it.Visible Then Continue For
                Dim p = If(path = "", "", path & ":") & i
                w.Write("<li class=""rmItem"" style=""position:relative""><a href=""" & Attr(If(it.NavigateUrl <> "", Url(it.NavigateUrl), "#")) &
                        """ class=""rmLink " & Attr(it.CssClass) & """ data-path=""" & p & """ data-value=""" & Attr(it.Value) & """" &
                        If(it.NavigateUrl <> "", " data-nav=""1""", If(it.PostBack, " data-pb=""1""", "")) &
                        " onclick=""return __rad.mi(this)""")
                For Each k As String In it.Attributes.Keys
                    w.Write(" " & k & "=""" & Attr(it.Attributes(k)) & """")
                Next
                w.Write(">")
                If it.ImageUrl <> "" Then w.Write("<img src=""" & Attr(Url(it.ImageUrl)) & """ alt="""" style=""border:0;vertical-align:middle"" />")
                If it.Text <> "" Then w.Write("<span class=""rmText"">" & HttpUtility.HtmlEncode(it.Text) & "</span>")
                w.Write("</a>")
                If it.Items.Count > 0 Then RenderItems(w, it.Items, p)
                w.Write("</li>")
            Next
            w.Write("</ul>")
        End Sub
    End Class
End Namespace
