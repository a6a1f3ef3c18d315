Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControlListAdminActions2 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlListAdminActions2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the inline div that holds the list-administration combo box. It stores the div in
        ' the ListAdminActions2 field, then fills it with a leading literal, the combo box and a
        ' trailing literal. __BuildControlActionsToolbar2 calls this as the tenth of its eleven
        ' children, so this whole group renders near the right end of the toolbar.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The page field is assigned before any child is built. From here on, the field and the
        ' local variable refer to the same div, and the ID and style writes below go through the
        ' field.
        Me.ListAdminActions2 = __ctrl
        ' Children are appended through IParserAccessor.AddParsedSubObject, which adds each one to
        ' the div's Controls in call order. That order is the render order, so swapping two of the
        ' calls below swaps the elements in the page output.
        __parser = __ctrl

        '<div runat="server" id="ListAdminActions2" style="display:inline;">
        Me.ListAdminActions2.ID = "ListAdminActions2"
        ' display:inline keeps this div on the same line as the toolbar parts rendered before it,
        ' instead of starting a new block like a normal div would.
        Me.ListAdminActions2.Attributes("style") = "display:inline;"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control176()
        __parser.AddParsedSubObject(__ctrl1)

        '    <telerik:RadComboBox ID="ListAdminActionsComboBox2"  
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox
        ' Only the finished combo box is added here. All of its own settings come from
        ' __BuildControlListAdminActionsComboBox2, so changes to its items or behaviour belong
        ' there and not in this method.
        __ctrl2 = Me.__BuildControlListAdminActionsComboBox2()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control199()
        __parser.AddParsedSubObject(__ctrl3)

        ' Hands the finished div and fixed arguments to __PageInspector_SetTraceData just before
        ' returning it. Most builders in this class end with the same call on their own control.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 51922, 4087, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control200 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control200() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Holds a CRLF plus indentation and renders verbatim, so it only carries the whitespace
        ' before the toolbar's closing tag and contains no markup. It is the eleventh and last
        ' child that __BuildControlActionsToolbar2 adds.
        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 56009, 26, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlActionsToolbar2 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlActionsToolbar2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the main toolbar div and stores it in ActionsToolbar2. It appends eleven children
        ' that alternate whitespace literals with ModifyActions2, DocumentsButton2,
        ' PermalinkButton2, GridActions2 and ListAdminActions2, starting and ending with a
        ' literal. Each call adds one finished subtree, so a group appears or moves in the toolbar
        ' by changing the position of its pair of lines here.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' As with the other containers, the field is set first so it already refers to this div
        ' while the nested groups are being built below it.
        Me.ActionsToolbar2 = __ctrl
        __parser = __ctrl

        '<div runat="server" id="ActionsToolbar2" style="margin-bottom: 4px; min-width: 780px;">
        Me.ActionsToolbar2.ID = "ActionsToolbar2"
        ' min-width 780px stops the div from being laid out narrower than 780 pixels, however
        ' narrow its container becomes. The 4px bottom margin separates the toolbar from whatever
        ' renders after the AJAX panel.
        Me.ActionsToolbar2.Attributes("style") = "margin-bottom: 4px; min-width: 780px;"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control155()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlModifyActions2()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control159()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.LinkButton
        ' DocumentsButton2 and PermalinkButton2 are LinkButton controls returned ready-made by
        ' their builders. This method only decides where they sit among the div groups.
        __ctrl4 = Me.__BuildControlDocumentsButton2()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control161()
        __parser.AddParsedSubObject(__ctrl5)

        '        <asp:LinkButton ID="PermalinkButton2"
        Dim __ctrl6 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl6 = Me.__BuildControlPermalinkButton2()
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control163()
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControlGridActions2()
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control175()
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' ListAdminActions2 and its combo box are built entirely inside this call. Once the
        ' toolbar method returns, the nested div exists and its field is set.
        __ctrl10 = Me.__BuildControlListAdminActions2()
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control200()
        __parser.AddParsedSubObject(__ctrl11)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 49474, 6567, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control201 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control201() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace literal added as the last child of the AJAX panel, after ActionsToolbar2.
        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 56041, 26, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlActionsToolbarPanel2 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlActionsToolbarPanel2() As Global.Telerik.Web.UI.RadAjaxPanel

        ' Builds the outermost piece of the toolbar chain: a RadAjaxPanel stored in
        ' ActionsToolbarPanel2. It wraps ActionsToolbar2, which wraps ListAdminActions2 and the
        ' other groups. Content inside the panel can be refreshed through the panel's AJAX
        ' requests, so the whole toolbar is the unit that such a partial update replaces.
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        Me.ActionsToolbarPanel2 = __ctrl
        __parser = __ctrl
        ' The stylesheet skin is applied before ID and RenderMode are assigned. Any value the page
        ' theme's skin gives these properties is therefore overwritten by the explicit settings
        ' that follow. Moving this call below them would let the skin's values win.
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadAjaxPanel runat="server" id="ActionsToolbarPanel2" RenderMode="Inline">
        Me.ActionsToolbarPanel2.ID = "ActionsToolbarPanel2"
        ' Inline render mode makes the panel emit an inline wrapper element rather than a block
        ' one. Wrapping the toolbar in the panel therefore does not by itself force a line break
        ' around it.
        Me.ActionsToolbarPanel2.RenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        ' The panel gets three children in render order: a leading whitespace literal, the toolbar
        ' div and a trailing literal.
        __ctrl1 = Me.__BuildControl__control154()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlActionsToolbar2()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control201()
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 49365, 6725, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control202 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control202() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 56090, 26, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control203 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control203() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 56173, 26, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control208 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control208() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Opens the Actions column's item template. The text is a CRLF, indentation, a second CRLF
        ' written as ChrW(13) & ChrW(10), and more indentation. Both line-break forms produce the
        ' same two characters.
        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ' This literal is created inside the item template, which runs once per grid row. It gets
        ' TemplateControl set to the page just like the menu and the closing literal of the same
        ' template; the toolbar literals outside the template do not.
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 57573, 105, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control213 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control213() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        ' Each of the seventeen action items is built the same way. The method creates the item,
        ' applies the skin first so later assignments win, then sets the focus class, caption,
        ' icon and a pointer cursor. Only Text, ImageUrl and, in three items, Visible differ from
        ' one item to the next.
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="Check-In Password"
        '            ImageUrl="~/images/black-checkin-16.png" Style="cursor: pointer;">
        __ctrl.FocusedCssClass = "BaseColor"
        ' No Value is assigned to any of the action items. Text is therefore the only string on
        ' each item that tells the entries apart, and renaming a caption changes that string.
        __ctrl.Text = "Check-In Password"
        ' A path starting with ~/ is resolved against the application root. The icon therefore
        ' loads no matter which folder the page is served from.
        __ctrl.ImageUrl = "~/images/black-checkin-16.png"
        ' The style is written through IAttributeAccessor, so it is emitted as a raw style
        ' attribute on the rendered item. The pointer cursor marks each entry as clickable.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        ' Trace data is recorded on every menu item, the same way as on the containers.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58583, 142, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control214 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control214() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="Copy or Email Password Permalink"
        '            ImageUrl="~/images/black-permalink-16.png" Style="cursor: pointer;">
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Copy or Email Password Permalink"
        __ctrl.ImageUrl = "~/images/black-permalink-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58787, 159, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control215 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control215() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="Copy or Move to Different Password List"
        '            ImageUrl="~/images/black-copy-16.png" Style="cursor: pointer;">
        __ctrl.FocusedCssClass = "BaseColor"
        ' Caption for the copy-or-move action; its icon is black-copy-16.png.
        __ctrl.Text = "Copy or Move to Different Password List"
        __ctrl.ImageUrl = "~/images/black-copy-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59008, 161, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control216 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control216() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="Delete"
        '            ImageUrl="~/images/black-delete-16.png" Style="cursor: pointer;">
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Delete"
        ' The delete action gets its own icon, distinct from the unlink icon that the last two
        ' items share.
        __ctrl.ImageUrl = "~/images/black-delete-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59231, 130, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control217 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control217() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="Expire Password Now"
        '            ImageUrl="~/images/black-calendar-16.png" Style="cursor: pointer;">
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Expire Password Now"
        __ctrl.ImageUrl = "~/images/black-calendar-16.png"
        ' As with every child item, PostBack is left untouched here, so this item keeps whatever
        ' default the menu uses.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59423, 145, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control218 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control218() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="Filter Recent Activity on this Record"
        '            ImageUrl="~/images/black-filter-16.png" Style="cursor: pointer;">
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Filter Recent Activity on this Record"
        __ctrl.ImageUrl = "~/images/black-filter-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59630, 161, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control219 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control219() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="Remote Session Launcher with these Credentials"
        '            ImageUrl="~/images/black-launcher-16.png" Style="cursor: pointer;">
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Remote Session Launcher with these Credentials"
        __ctrl.ImageUrl = "~/images/black-launcher-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59853, 172, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control220 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control220() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="Send Account Heartbeat Request"
        '            ImageUrl="~/images/black-heartbeat-16.png" Style="cursor: pointer;">
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Send Account Heartbeat Request"
        __ctrl.ImageUrl = "~/images/black-heartbeat-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60087, 157, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control221 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control221() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="Send Self Destruct Message"
        '            ImageUrl="~/images/black-self-destruct-16.png" Style="cursor: pointer;">
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Send Self Destruct Message"
        __ctrl.ImageUrl = "~/images/black-self-destruct-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60306, 157, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control222 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control222() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="Toggle Favorite Status"
        '            ImageUrl="~/images/black-favorite-16.png" Style="cursor: pointer;">
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Toggle Favorite Status"
        __ctrl.ImageUrl = "~/images/black-favorite-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60525, 148, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control223 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control223() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="View &amp; Compare History of Changes"
        '            ImageUrl="~/images/black-history-16.png" Style="cursor: pointer;">
        __ctrl.FocusedCssClass = "BaseColor"
        ' The text uses a plain ampersand. The quoted declaration wrote it as &amp;, the entity
        ' that decodes to this same character.
        __ctrl.Text = "View & Compare History of Changes"
        __ctrl.ImageUrl = "~/images/black-history-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60735, 158, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control224 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control224() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="View Documents"
        '            ImageUrl="~/images/black-view-document-16.png" Style="cursor: pointer;">
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Documents"
        __ctrl.ImageUrl = "~/images/black-view-document-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60955, 145, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control225 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control225() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="View Individual Password Permissions"
        '            ImageUrl="~/images/black-user-accounts-16.png" Style="cursor: pointer;">
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Individual Password Permissions"
        __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61162, 167, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control226 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control226() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="View Linked Passwords"
        '            ImageUrl="~/images/black-link-16.png" Style="cursor: pointer;" Visible="False">
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Linked Passwords"
        __ctrl.ImageUrl = "~/images/black-link-16.png"
        ' Visible False keeps this item out of the rendered menu until Visible is set to True
        ' before rendering. It still occupies its slot in the root item's Items collection.
        __ctrl.Visible = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61391, 159, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control227 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control227() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="View Password Reset Dependencies"
        '            ImageUrl="~/images/black-upgrade-16.png" Style="cursor: pointer;">
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Password Reset Dependencies"
        __ctrl.ImageUrl = "~/images/black-upgrade-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61612, 157, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control228 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control228() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="Unlink &amp; Delete Password"
        '            ImageUrl="~/images/black-unlink-16.png" Style="cursor: pointer;" Visible="False">
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Unlink & Delete Password"
        __ctrl.ImageUrl = "~/images/black-unlink-16.png"
        ' This is one of the three items that start hidden. It shares black-unlink-16.png with the
        ' following Unlink Password item, so only the caption tells these two apart.
        __ctrl.Visible = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61831, 164, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control229 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control229() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '<telerik:RadMenuItem FocusedCssClass="BaseColor" Text="Unlink Password"
        '            ImageUrl="~/images/black-unlink-16.png" Style="cursor: pointer;" Visible="False">
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Unlink Password"
        __ctrl.ImageUrl = "~/images/black-unlink-16.png"
        ' This is the last hidden item and the last entry in the collection. Rendered position
        ' skips hidden items, while collection indexes still count them.
        __ctrl.Visible = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62057, 155, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control212 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control212(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)

        ' Fills the root item's child collection with the seventeen actions. The Add order is the
        ' top-to-bottom order of the dropdown. Hidden items are still added, so an item's index in
        ' the collection differs from its visible position whenever a hidden item comes before it.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl1 = Me.__BuildControl__control213()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl2 = Me.__BuildControl__control214()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl3 = Me.__BuildControl__control215()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl4 = Me.__BuildControl__control216()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl5 = Me.__BuildControl__control217()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl6 = Me.__BuildControl__control218()
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl7 = Me.__BuildControl__control219()
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl8 = Me.__BuildControl__control220()
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl9 = Me.__BuildControl__control221()
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl10 = Me.__BuildControl__control222()
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl11 = Me.__BuildControl__control223()
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl12 = Me.__BuildControl__control224()
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl13 = Me.__BuildControl__control225()
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl14 = Me.__BuildControl__control226()
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl15 = Me.__BuildControl__control227()
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl16 = Me.__BuildControl__control228()
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl17 = Me.__BuildControl__control229()
        __ctrl.Add(__ctrl17)

    End Sub

    '''<summary>
    '''__BuildControl__control211 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control211() As Global.Telerik.Web.UI.RadMenuItem

        ' Builds the single root item, the action icon with hover and expanded variants. Clicking
        ' it opens the dropdown of actions in each grid row.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)

        '    <telerik:RadMenuItem IsSeparator="False" Value="RootMenu" ImageUrl="~/images/action3.png" HoveredImageUrl="~/images/action3_hover.png"
        '        ExpandedImageUrl="~/images/action3_expanded.png" GroupSettings-OffsetY="2" 
        '        GroupSettings-OffsetX="1" style="height: 18px; margin-top: -2px; cursor: pointer;" PostBack="false">
        __ctrl.GroupSettings.OffsetY = 2
        ' The offsets move the child group 1 pixel right and 2 pixels down from its default
        ' position next to the root icon.
        __ctrl.GroupSettings.OffsetX = 1
        ' PostBack False means a click on the root icon never sends a server request, so it never
        ' raises ItemClick on the server. The child items leave PostBack at the menu's default.
        __ctrl.PostBack = False
        ' Fixes the root's height at 18 pixels and pulls it up 2 pixels with a negative top
        ' margin. The pointer cursor shows the icon is clickable.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        __ctrl.ImageUrl = "~/images/action3.png"
        __ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        __ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        ' "RootMenu" is the only Value set anywhere in this menu. It is what distinguishes the
        ' root from the captioned children, for instance in the client handler onGridMenuClicked.
        __ctrl.Value = "RootMenu"

        ' Children are attached only after the root's own properties are set, by passing its Items
        ' collection to __BuildControl__control212.
        Me.__BuildControl__control212(__ctrl.Items)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58166, 4188, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control210 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control210(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)

        ' Adds exactly one top-level item, so the menu shows a single action icon per row.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl1 = Me.__BuildControl__control211()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control209 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control209() As Global.Telerik.Web.UI.RadMenu

        ' Builds the per-row action menu. Each run of the item template creates a new menu, so
        ' every grid row gets its own RadMenu with the ID RadMenu1, its own items and its own
        ' ItemClick wiring.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenu

        __ctrl = New Global.Telerik.Web.UI.RadMenu
        ' TemplateControl is set before the skin and ID because the menu is created inside a
        ' template rather than directly in the page's control tree. This ties it to this page, the
        ' same as the template's two literals.
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadMenu1"

        '<telerik:RadMenu ID="RadMenu1" runat="server" Skin="Metro" OnClientItemClicking="onGridMenuClicked"
        '        BorderColor="Transparent" BackColor="Transparent" ForeColor="Transparent" ClickToOpen="true" CollapseAnimation-Duration="1"
        '        ExpandAnimation-Duration="1" style="padding-left: 15px; z-index: 10;">
        __ctrl.Skin = "Metro"
        ' onGridMenuClicked names a browser-side function. RadMenu calls it while an item is being
        ' clicked, before any postback, and it can cancel the click. It has to exist in the page's
        ' script.
        __ctrl.OnClientItemClicking = "onGridMenuClicked"
        ' Transparent border, background and text colours mean the menu adds no box or colour of
        ' its own around the root icon in the grid cell.
        __ctrl.BorderColor = Global.System.Drawing.Color.Transparent
        __ctrl.BackColor = Global.System.Drawing.Color.Transparent
        __ctrl.ForeColor = Global.System.Drawing.Color.Transparent
        ' ClickToOpen makes the root group expand on click rather than on hover. With both
        ' animation durations at 1 millisecond, the dropdown opens and closes almost at once.
        __ctrl.ClickToOpen = True
        __ctrl.ExpandAnimation.Duration = 1
        __ctrl.CollapseAnimation.Duration = 1
        ' z-index 10 stacks the menu element above neighbouring content with a lower stacking
        ' level. padding-left 15px shifts the icon right inside the 60 pixel column.
        __ctrl.Attributes("style") = "padding-left: 15px; z-index: 10;"

        ' The root item and its seventeen children are built into the menu's Items before the
        ' server-side ItemClick handler is attached.
        Me.__BuildControl__control210(__ctrl.Items)

        ' RadMenu1_ItemClick handles items that post back. The clicked item comes with the event,
        ' and of the properties set here only Text and position differ between children.
        AddHandler __ctrl.ItemClick, AddressOf Me.RadMenu1_ItemClick

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 57678, 4798, False)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control230 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control230() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Two CRLFs and indentation close the item template after the menu. TemplateControl is set
        ' for the same reason as on the opening literal.
        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & ControlChars.CrLf & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62476, 44, True)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control207 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control207(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Template body, run for each row with the container control the grid supplies. It casts
        ' the container to IParserAccessor and appends the opening literal, the menu and the
        ' closing literal, in that order. Every call builds fresh controls, so no control is
        ' shared between rows.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control208()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadMenu
        __ctrl2 = Me.__BuildControl__control209()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control230()
        __parser.AddParsedSubObject(__ctrl3)

    End Sub

    '''<summary>
    '''__BuildControl__control206 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control206() As Global.Telerik.Web.UI.GridTemplateColumn

        ' Builds the grid's Actions column. Its cells are produced by the item template set on the
        ' next line, and no DataField is assigned, so the column displays only the per-row menu.
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ' CompiledBindableTemplateBuilder wraps __BuildControl__control207 as the template body.
        ' The second argument is Nothing, so no method is supplied for extracting values back out
        ' of the template, and two-way binding gets nothing from this column.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control207), Nothing)

        '<telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions" 
        '                                              AllowFiltering="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Left" 
        '                                              HeaderStyle-Width="60px" ItemStyle-Width="60px">
        __ctrl.UniqueName = "ActionsColumn"
        __ctrl.HeaderText = "Actions"
        ' Filtering is off, so the grid's filter row offers no input for this column, which holds
        ' no data values to filter.
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        ' Header and item widths are both fixed at 60 pixels so the header and cells line up. The
        ' menu's 15 pixel left padding and the root icon have to fit within that width.
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(60, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(60, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl

    End Function

End Class
End Namespace
